Public Class m3
    Dim AD As New Microsoft.VisualBasic.Devices.Audio

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub
    Public Sub Play()

        ' Resolved against the program's folder, whatever the current working directory is; a
        ' missing file throws during Load.
        Dim buf As Byte() = System.IO.File.ReadAllBytes(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sound\message.WAV"))
        AD.Play(New System.IO.MemoryStream(buf), AudioPlayMode.Background)
    End Sub
    Private Sub m3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Play()
        Timer1.Enabled = True
    End Sub
End Class
