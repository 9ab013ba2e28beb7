''' <summary>
''' Runs the SMS panel as the program creates it, against the in-process SMS service stand-in
''' and, for a connected start, the stubs/Internet program as the web proxy.
''' </summary>
Friend Module Panel
    Friend Const Signature As String = "YOUR_SIGNATURE_KEY"
    Friend Const Number As String = "10000000000000"
    Friend InternetPort As Integer

    ''' <summary>Writes the SMS service's file with the seeded account and the given credit.</summary>
    Friend Sub Seed(credit As Double)
        Dim dir = Path.GetDirectoryName(GetType(PARSGREEN.API_SendSMS.SendSMS).Assembly.Location)
        File.WriteAllText(Path.Combine(dir, "PARSGREEN.xml"),
            "<PARSGREEN><Account><Signature>" & Signature & "</Signature><Number>" & Number &
            "</Number><Credit>" & credit & "</Credit><PartPrice>120</PartPrice></Account></PARSGREEN>")
    End Sub

    ''' <summary>Opens a panel; connected means the connection check reaches stubs/Internet.</summary>
    Friend Function Open(connected As Boolean) As Matab_Managment.smspanel
        If connected Then
            WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & InternetPort)
        Else
            WebRequest.DefaultWebProxy = New WebProxy()
        End If
        Dim form As New Matab_Managment.smspanel()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Clicks a node of the panel's tree with the left button.</summary>
    Friend Sub Click(form As Matab_Managment.smspanel, node As TreeNode)
        Raise(form.RadTreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0))
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as Windows Forms does.</summary>
    Friend Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Runs act while a modal dialog is open: act gets the dialog once it is shown.</summary>
    Friend Sub WhileModal(Of T As Form)(open As Action, act As Action(Of T))
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   act(dialog)
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
    End Sub

    Friend Function Messages(location As Integer) As DataTable
        Return New PARSGREEN.API_MsgService.MsgService().GetMessage(Signature, location, False).Tables(0)
    End Function
End Module

''' <summary>Runs stubs/Internet for the tests of the forms, which run one after another.</summary>
<CollectionDefinition("forms")>
Public Class InternetFixture
    Implements IDisposable, ICollectionFixture(Of InternetFixture)

    Private ReadOnly internet As Process = Start("Internet.exe", "", InternetPort)

    Public Sub Dispose() Implements IDisposable.Dispose
        internet.Kill()
    End Sub
End Class
