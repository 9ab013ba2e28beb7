' Example: shows the notices m2 and m3 with a message, as the rest of the program would. m2
' closes itself after 2 s; m3 plays sound\message.WAV and closes itself too.
Module Program
    Sub Main(args As String())
        Show(New Matab_Managment.m2(), If(args.Length > 0, args(0), "پیام ارسال شد"))
        Show(New Matab_Managment.m3(), If(args.Length > 1, args(1), "پیام جدید دریافت شد"))
    End Sub

    Private Sub Show(notice As Form, message As String)
        notice.Controls.Find("msgtxt", True)(0).Text = message
        Dim started = DateTime.Now
        Application.Run(notice)
        Console.WriteLine("{0} showed ""{1}"" and closed itself after {2:0.0} s", notice.GetType().Name, message, (DateTime.Now - started).TotalSeconds)
    End Sub
End Module
