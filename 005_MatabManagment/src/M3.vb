Public Class m3
    Dim AD As New Microsoft.VisualBasic.Devices.Audio

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub
    Public Sub Play()

        ' Relative path, resolved against the current working directory rather than the executable
        ' folder; a missing file throws during Load.
        Dim dt As Byte() = System.IO.File.ReadAllBytes("sound\message.WAV")
        AD.Play(New System.IO.MemoryStream(dt), AudioPlayMode.Background)
    End Sub
    Private Sub m2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Play()
        Timer1.Enabled = True
    End Sub
End Class
