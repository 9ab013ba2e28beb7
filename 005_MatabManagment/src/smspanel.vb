' Runs a WinForms SMS panel on top of the imported SMS-sending, message and profile service APIs.
' On load it checks for an internet connection, then it shows account credit, sends single or
' group messages and lists stored messages in a grid. The signature and sender number are read
' from the setmedia form's TextBoxSignature and smsnum controls at the moment of use, so changes
' made in that dialog apply to the next send or fetch. Most actions come from clicks on
' RadTreeView1 nodes, chosen by node name. RadGroupBox1 is shown before a send or fetch and hidden
' when it completes.
Imports PARSGREEN.API_SendSMS
Imports PARSGREEN.API_MsgService
Imports PARSGREEN.API_ProfileService
Imports System.Data.SqlClient
Public Class smspanel
    Dim rec() As Int64 = Nothing
    Dim status() As Byte = Nothing

   
    Dim test As String
    ''' <summary>
    ''' Fetches the credit for the current signature and formats it with grouping and two decimals
    ''' in the current culture. Under an English culture, 12345.5 becomes "12,345.50", and the
    ''' currency word is then appended. It is called from lod and after each send attempt, so the
    ''' figure reflects what the send cost.
    ''' </summary>
    Public Sub etebar()
        Dim profile As New ProfileService
        chargnum.Text = String.Format("{0:n2}", profile.GetCredit(setmedia.TextBoxSignature.Text))
        chargnum.Text += " ریال"
    End Sub
    ''' <summary>
    ''' KeyPreview is switched on in lod, so Escape reaches the form even while a child control has
    ''' focus. It is switched off again before the form closes.
    ''' </summary>
    Private Sub smspanel_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode.ToString = "Escape" Then
            Me.KeyPreview = False
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' When there is no connection, the page view is locked and RadButtonElement2 gets a caption so
    ''' it can act as a retry button, because its click runs chk again. Otherwise lod clears that
    ''' caption and unlocks the panel.
    ''' </summary>
    Sub chk()
        interchkconet.GotInternet()
        If interchkconet.GotInternet = False Then
            RadDesktopAlert1.ContentText = "لطفا اتصال اینترنت خود را فعال نمائید"
            RadDesktopAlert1.Show()
            RadPageView1.Enabled = False
            RadButtonElement2.Text = "          بررسی مجدد اتصال"
        Else
            lod()
        End If
    End Sub
    Private Sub smspanel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        chk()
    End Sub
    ''' <summary>
    ''' Index 0 of smstype is the normal message type and index 1 the flash type, as the send
    ''' branches read them. panelnumber is copied only once here, while the send code reads
    ''' setmedia.smsnum again each time.
    ''' </summary>
    Sub lod()
        RadButtonElement2.Text = ""
        RadPageView1.Enabled = True
        smstype.SelectedIndex = 0
        etebar()
        panelnumber.Text = setmedia.smsnum.Text
        Me.KeyPreview = True
    End Sub
    ''' <summary>
    ''' Message filter passed to GetMessage by loadinbox. It is set just before each inbox load.
    ''' </summary>
    Dim rest As String
    Dim retval As Integer
    ''' <summary>
    ''' Each node name is tested by its own If rather than ElseIf, so the expand and collapse checks
    ''' at the top run on every click before the node-specific action.
    ''' </summary>
    Private Sub RadTreeView1_NodeMouseClick(sender As Object, e As Telerik.WinControls.UI.RadTreeViewEventArgs) Handles RadTreeView1.NodeMouseClick

        ' Collapses the second top-level node while the first node's first child is open, so only
        ' one group stays expanded. The Node4 branch below does the reverse.
        If RadTreeView1.Nodes(0).Nodes(0).Expanded = True Then
            RadTreeView1.Nodes(1).Expanded = False
        End If

        If RadTreeView1.SelectedNode.Name = "loadnumber" Then
            RadTreeView1.Nodes(1).Expanded = False
        End If
        If RadTreeView1.SelectedNode.Name = "loadlistt" Then
            ' The file name is set to a prompt so the dialog opens with that text in its name box.
            ' Cancelling leaves the list unchanged.
            OpenFileDialog1.InitialDirectory = "./"
            OpenFileDialog1.FileName = "فایل متنی انتخاب کنید"
            OpenFileDialog1.Filter = "ONLY Text Files (*.txt) | *.txt"
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
            Dim reader As New IO.StreamReader(OpenFileDialog1.FileName)
            Dim content As String = reader.ReadToEnd
            ' Lines end in CR LF or LF. Pieces are added as they come, with no trimming, blank
            ' removal or duplicate check. They are appended to any numbers already in the list
            ' rather than replacing them.
            Dim numbers() As String = content.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
            ListBox1.Items.AddRange(numbers)
            reader.Close()
            GroupBox1.Text = "لیست شماره ها : " & ListBox1.Items.Count
        End If
        If RadTreeView1.SelectedNode.Name = "Node4" Then
            RadTreeView1.Nodes(0).Nodes(0).Expanded = False
            RadTreeView1.Nodes(1).Expanded = True
        End If
        ' sms1 and sms3 load through loadinbox with filters "2" and "-1". sms2 uses loadinbox1,
        ' which passes "1" directly and does not read rest.
        If RadTreeView1.SelectedNode.Name = "sms1" Then
            RadGroupBox1.Visible = True
            RadGroupBox1.Refresh()
            rest = "2"
            Call loadinbox()

        End If
        If RadTreeView1.SelectedNode.Name = "sms2" Then
            RadGroupBox1.Visible = True
            RadGroupBox1.Refresh()
            rest = "1"
            Call loadinbox1()

        End If
        If RadTreeView1.SelectedNode.Name = "sms3" Then
            RadGroupBox1.Visible = True
            RadGroupBox1.Refresh()
            rest = "-1"
            Call loadinbox()

        End If
        If RadTreeView1.SelectedNode.Name = "smssends" Then
            ' Recipients come from smsnumber as a comma-separated string. For example, "0912,0935"
            ' becomes two recipients. The parts are not trimmed.
            If smsnumber.Text = "" Then
                RadDesktopAlert1.ContentText = "شماره تلفن را وارد نمائید"
                RadDesktopAlert1.Show()
                Exit Sub
            End If

            If txtsms.Text = "" Then
                RadDesktopAlert1.ContentText = "متن پیام را وارد نمائید"
                RadDesktopAlert1.Show()
                Exit Sub
            End If
            RadGroupBox1.Visible = True
            RadGroupBox1.Refresh()

            Dim smsSender As New SendSMS
            Dim messId1 As Int32 = 0
            Dim messId() As String = Nothing

            ' A normal message is sent only when the signature is set, but an alert message is
            ' sent as a flash message without that check. If neither branch runs, nothing is sent
            ' and retval stays 0.
            retval = 0
            If smstype.SelectedIndex = 0 And setmedia.TextBoxSignature.Text > "" Then
                retval = smsSender.SendGroupSMS(setmedia.TextBoxSignature.Text, setmedia.smsnum.Text, smsnumber.Text.Split(","), txtsms.Text, False, String.Empty, messId1, messId)

            End If
            If smstype.SelectedIndex = 1 Then
                retval = smsSender.SendGroupSMS(setmedia.TextBoxSignature.Text, setmedia.smsnum.Text, smsnumber.Text.Split(","), txtsms.Text, True, String.Empty, messId1, messId)

            End If

            If retval = 1 Then
                Dim messageId As Int32 = 0
            End If
            RadGroupBox1.Visible = False
            RadDesktopAlert1.ContentText = If(retval = 1, "ارسال پیام با موفقیت انجام شد", "ارسال پیام انجام نشد")
            RadDesktopAlert1.Show()
            ' Credit is refreshed whether or not the send succeeded.
            etebar()
        End If
        If RadTreeView1.SelectedNode.Name = "smssendg" Then
            ' This passes only when the list holds at least one number. Count is compared
            ' numerically with "0".
            If ListBox1.Items.Count <= "0" Then
                RadDesktopAlert1.ContentText = "لیست شماره تلفن ها را وارد نمائید"
                RadDesktopAlert1.Show()
                Exit Sub
            End If

            If txtsms.Text = "" Then
                RadDesktopAlert1.ContentText = "متن پیام را وارد نمائید"
                RadDesktopAlert1.Show()
                Exit Sub
            End If
            RadGroupBox1.Visible = True
            RadGroupBox1.Refresh()
            Dim smsSender As New SendSMS
            Dim messId1 As Int32 = 0
            Dim messId() As String = Nothing

            ' This local retval hides the class field. Recipients are the numbers in the list; an
            ' alert message goes as a flash message.
            Dim retval As Integer = smsSender.SendGroupSMS(setmedia.TextBoxSignature.Text, setmedia.smsnum.Text, ListBox1.Items.Cast(Of String).ToArray(), txtsms.Text, smstype.SelectedIndex = 1, String.Empty, messId1, messId)
            If retval = 1 AndAlso status IsNot Nothing Then
                For i As Integer = 0 To status.Length - 1
                Next
            End If
            RadGroupBox1.Visible = False
            RadDesktopAlert1.ContentText = If(retval = 1, "ارسال پیام با موفقیت انجام شد", "ارسال پیام انجام نشد")
            RadDesktopAlert1.Show()
            etebar()
        End If
    End Sub

  
    ''' <summary>
    ''' Fills DataGridView1 from the first table GetMessage returns, using the signature, the filter
    ''' in rest and CheckBox1. The grid layout expects at least 14 columns. Fewer columns, a missing
    ''' table or a service error all land in the Catch, which hides the busy box and shows the
    ''' empty-list alert.
    ''' </summary>
    Private Sub loadinbox()
        Try
            ' With an empty signature nothing loads: the loading box the caller made visible is
            ' hidden and the empty-list alert is shown.
            If setmedia.TextBoxSignature.Text > "" Then

                Dim messageService As New MsgService

                Dim ds As DataSet

                ds = messageService.GetMessage(setmedia.TextBoxSignature.Text, rest, CheckBox1.Checked)
                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Font = New Font("B Nazanin", 11.25)
                ' Only columns 1, 3, 4 and 5 stay visible, and those are the ones given Persian
                ' headers below.
                DataGridView1.Columns(0).Visible = False
                DataGridView1.Columns(2).Visible = False
                DataGridView1.Columns(6).Visible = False
                DataGridView1.Columns(7).Visible = False
                DataGridView1.Columns(8).Visible = False
                DataGridView1.Columns(9).Visible = False
                DataGridView1.Columns(10).Visible = False
                DataGridView1.Columns(11).Visible = False
                DataGridView1.Columns(12).Visible = False
                DataGridView1.Columns(13).Visible = False

                DataGridView1.Columns(1).HeaderText = "متن پیام"
                DataGridView1.Columns(3).HeaderText = "زمان و تاریخ"
                DataGridView1.Columns(4).HeaderText = "فرستنده"
                DataGridView1.Columns(5).HeaderText = "گیرنده"


                RadGroupBox1.Visible = False

                ' RowCount is taken after binding, so the label shows the number of grid rows for
                ' this fetch.
                countlist.Text = DataGridView1.RowCount
                DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
            Else
                RadGroupBox1.Visible = False
                RadDesktopAlert1.ContentText = "پیامی در لیست موجود نیست"
                RadDesktopAlert1.Show()
            End If
        Catch ex As Exception
            RadGroupBox1.Visible = False

            RadDesktopAlert1.ContentText = "پیامی در لیست موجود نیست"
            RadDesktopAlert1.Show()

        End Try
    End Sub
    ''' <summary>
    ''' Does the same work as loadinbox, with the same column layout and the same error handling,
    ''' except that the filter is the fixed value "1" instead of rest.
    ''' </summary>
    Private Sub loadinbox1()
        Try
            If setmedia.TextBoxSignature.Text > "" Then

                Dim messageService As New MsgService

                Dim ds As DataSet


                ds = messageService.GetMessage(setmedia.TextBoxSignature.Text, "1", CheckBox1.Checked)
                DataGridView1.DataSource = ds.Tables(0)
                DataGridView1.Font = New Font("B Nazanin", 11.25)
                DataGridView1.Columns(0).Visible = False
                DataGridView1.Columns(2).Visible = False
                DataGridView1.Columns(6).Visible = False
                DataGridView1.Columns(7).Visible = False
                DataGridView1.Columns(8).Visible = False
                DataGridView1.Columns(9).Visible = False
                DataGridView1.Columns(10).Visible = False
                DataGridView1.Columns(11).Visible = False
                DataGridView1.Columns(12).Visible = False
                DataGridView1.Columns(13).Visible = False
                DataGridView1.Columns(1).HeaderText = "متن پیام"
                DataGridView1.Columns(3).HeaderText = "زمان و تاریخ"
                DataGridView1.Columns(4).HeaderText = "فرستنده"
                DataGridView1.Columns(5).HeaderText = "گیرنده"

                RadGroupBox1.Visible = False

                countlist.Text = DataGridView1.RowCount
                DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
            Else
                RadGroupBox1.Visible = False
                RadDesktopAlert1.ContentText = "پیامی در لیست موجود نیست"
                RadDesktopAlert1.Show()
            End If
        Catch ex As Exception
            RadGroupBox1.Visible = False

            RadDesktopAlert1.ContentText = "پیامی در لیست موجود نیست"
            RadDesktopAlert1.Show()

        End Try
    End Sub


    Private Sub txtsms_Leave(sender As System.Object, e As System.EventArgs) Handles txtsms.Leave
        ' Every started 160 characters is one message, so 50 characters gives 1 and 200 gives 2.
        ' The count updates only when the box loses focus, not on every keystroke.
        smscn.Text = Math.Ceiling((smscont.Text) / 160)

    End Sub

    ''' <summary>
    ''' Stores the raw character count in smscont. txtsms_Leave then divides that count by 160 to
    ''' get the number of message parts.
    ''' </summary>
    Private Sub txtsms_TextChanged(sender As Object, e As System.EventArgs) Handles txtsms.TextChanged
        smscont.Text = Me.txtsms.TextLength

    End Sub

    ''' <summary>
    ''' Double-clicking a number removes only that entry from the list that the group send uses.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As System.EventArgs) Handles ListBox1.DoubleClick
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        ListBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Refreshes the list count caption when the selection changes, which also happens after a
    ''' removal shifts the selection.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        GroupBox1.Text = "لیست شماره ها : " & ListBox1.Items.Count
    End Sub

    ''' <summary>
    ''' Empties the whole recipient list, so the caption drops to 0 and the group send will refuse
    ''' to run until numbers are loaded again.
    ''' </summary>
    Private Sub خالیکردنلیستToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles خالیکردنلیستToolStripMenuItem.Click
        ListBox1.Items.Clear()
        ListBox1.Refresh()
        GroupBox1.Text = "لیست شماره ها : " & ListBox1.Items.Count
    End Sub

    Private Sub RadButton8_Click(sender As Object, e As System.EventArgs)
       
    End Sub

    ''' <summary>
    ''' Scrolls TextBox1 by moving its first character to the end on each tick, so "abc" becomes
    ''' "bca". On Error Resume Next lets an empty box pass without stopping the timer handler.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        TextBox1.Text = TextBox1.Text.Substring(1) + TextBox1.Text.Substring(0, 1)

    End Sub

    Private Sub RadButtonElement2_Click(sender As System.Object, e As System.EventArgs) Handles RadButtonElement2.Click
        chk()
    End Sub

    ''' <summary>
    ''' Opens setmedia modally. The signature and sender number edited there are read directly by
    ''' etebar, the send branches and the inbox loaders.
    ''' </summary>
    Private Sub RadButtonElement1_Click(sender As System.Object, e As System.EventArgs) Handles RadButtonElement1.Click


        setmedia.ShowDialog()
    End Sub
End Class
