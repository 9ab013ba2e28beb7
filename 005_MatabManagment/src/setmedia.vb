' Loads saved SMS user, password and number settings into the form's text boxes when it opens,
' writes trimmed non-empty entries back on one button, and closes on another; Play separately
' plays a bundled WAV file.
Imports System.IO

Public Class setmedia
    Private Sub RadButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Dim AD As New Microsoft.VisualBasic.Devices.Audio()

    Public Sub Play()
        Dim buf() As Byte
        ' Resolved against the program's folder, not the current working directory.
        buf = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sound\message.WAV"))
        ' The whole file is read before playback starts, so a missing file throws here; Background
        ' mode returns without waiting for the sound to finish.
        AD.Play(New MemoryStream(buf), AudioPlayMode.Background)
    End Sub
   
    Private Sub setmedia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call loaditms()
    End Sub
    ''' <summary>
    ''' An empty saved value leaves that box's existing text unchanged.
    ''' </summary>
    Sub loaditms()
        If My.Settings.smsnum <> "" Then smsnum.Text = My.Settings.smsnum
        If My.Settings.smspass <> "" Then smspass.Text = My.Settings.smspass
        If My.Settings.smsuser <> "" Then smsuser.Text = My.Settings.smsuser

    End Sub

    ''' <summary>
    ''' Blank or whitespace-only fields are skipped, so a stored value cannot be cleared from this
    ''' form.
    ''' </summary>
    Private Sub RadButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton8.Click
        If smsuser.Text.Trim.Length > 0 Then
            My.Settings.smsuser = smsuser.Text.Trim
        End If
        If smspass.Text.Trim.Length > 0 Then
            My.Settings.smspass = smspass.Text.Trim
        End If
        If smsnum.Text.Trim.Length > 0 Then
            My.Settings.smsnum = smsnum.Text.Trim
        End If
    End Sub

    Private Sub RadButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton9.Click
        Me.Close()
    End Sub
End Class
