' Closes itself on the first Timer1 tick, which starts when the form loads.
Imports System.Windows.Forms
Public Class m2

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stops the timer first so the tick cannot fire again.
        Timer1.Enabled = False
        Me.Close()
    End Sub


    Private Sub m2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class
