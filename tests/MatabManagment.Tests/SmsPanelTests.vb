<Collection("forms")>
Public Class SmsPanelTests

    <Fact>
    Public Sub StartWithoutConnectionDisablesSendPageAndOffersRecheck()
        ' With the empty proxy the panel's connection check fails, so the send page is disabled,
        ' the recheck text appears, and the alert asks for a connection.
        Using panel = Open(connected:=False)
            Assert.False(panel.RadPageView1.Enabled)
            Assert.Equal("          بررسی مجدد اتصال", panel.RadButtonElement2.Text)
            Assert.Equal("لطفا اتصال اینترنت خود را فعال نمائید", panel.RadDesktopAlert1.ContentText)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectedStartShowsCreditAndPanelNumber()
        Seed(1234567)
        Using panel = Open(connected:=True)
            Assert.True(panel.RadPageView1.Enabled)
            ' The credit is formatted with n2 and then given the rial suffix; under an en-US
            ' culture this is "1,234,567.00 ریال".
            Assert.Equal(String.Format("{0:n2}", 1234567) & " ریال", panel.chargnum.Text)
            Assert.Equal(Number, panel.panelnumber.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RecheckAfterConnectionComesBackEnablesThePage()
        Using panel = Open(connected:=False)
            Seed(500)
            ' Opening and disposing a connected panel only switches DefaultWebProxy to
            ' stubs/Internet, so the recheck below on the first panel can succeed.
            Open(connected:=True).Dispose()
            panel.RadButtonElement2.PerformClick()
            Assert.True(panel.RadPageView1.Enabled)
            ' A successful recheck clears the button's text.
            Assert.Equal("", panel.RadButtonElement2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SingleSendReachesEveryCommaSeparatedNumberAndLowersCredit()
        Seed(1000)
        Using panel = Open(connected:=True)
            panel.smsnumber.Text = "09121111111,09122222222"
            panel.txtsms.Text = "salam"
            ' Nodes(0).Nodes(2) sends to each number in smsnumber. "salam" is one part at the
            ' seeded PartPrice of 120, so the credit falls from 1000 to 1000 − 2 × 120 = 760.
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(2))
            Assert.Equal({"09121111111", "09122222222"}, Messages(2).AsEnumerable().Select(Function(r) CStr(r("Receiver"))).ToArray())
            Assert.Equal("ارسال پیام با موفقیت انجام شد", panel.RadDesktopAlert1.ContentText)
            Assert.Equal(String.Format("{0:n2}", 760) & " ریال", panel.chargnum.Text)
            ' Index 1 makes the next send flash. Its two rows follow the first two non-flash ones,
            ' which gives False, False, True, True.
            panel.smstype.SelectedIndex = 1
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(2))
            Assert.Equal({False, False, True, True}, Messages(2).AsEnumerable().Select(Function(r) CBool(r("IsFlash"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub SingleSendWithoutNumberOrTextOrCreditAlertsAndSendsNothing()
        ' The credit of 100 is below one 120 part, so the third click, with both number and text
        ' filled in, still fails.
        Seed(100)
        Using panel = Open(connected:=True)
            panel.txtsms.Text = "salam"
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(2))
            Assert.Equal("شماره تلفن را وارد نمائید", panel.RadDesktopAlert1.ContentText)
            panel.smsnumber.Text = "09121111111"
            panel.txtsms.Text = ""
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(2))
            Assert.Equal("متن پیام را وارد نمائید", panel.RadDesktopAlert1.ContentText)
            panel.txtsms.Text = "salam"
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(2))
            Assert.Equal("ارسال پیام انجام نشد", panel.RadDesktopAlert1.ContentText)
            Assert.Equal(0, Messages(2).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub GroupSendReachesEveryListedNumberAndRefusesAnEmptyList()
        Seed(1000)
        Using panel = Open(connected:=True)
            panel.smsnumber.Text = "09129999999"
            panel.txtsms.Text = "salam"
            ' Nodes(0).Nodes(1) sends to ListBox1 and ignores smsnumber, so with an empty list it
            ' alerts and nothing is sent.
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(1))
            Assert.Equal("لیست شماره تلفن ها را وارد نمائید", panel.RadDesktopAlert1.ContentText)
            Assert.Equal(0, Messages(2).Rows.Count)
            panel.ListBox1.Items.AddRange({"09121111111", "09122222222", "09123333333"})
            panel.smstype.SelectedIndex = 1
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(1))
            Assert.Equal({"09121111111", "09122222222", "09123333333"}, Messages(2).AsEnumerable().Select(Function(r) CStr(r("Receiver"))).ToArray())
            Assert.True(Messages(2).AsEnumerable().All(Function(r) CBool(r("IsFlash"))))
            Assert.Equal("ارسال پیام با موفقیت انجام شد", panel.RadDesktopAlert1.ContentText)
            ' After three one-part sends the credit is 1000 − 3 × 120 = 640, and the test expects
            ' the 1000-letter text to fail against it.
            panel.txtsms.Text = New String("a"c, 1000)
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(1))
            Assert.Equal("ارسال پیام انجام نشد", panel.RadDesktopAlert1.ContentText)
        End Using
    End Sub

    <Fact>
    Public Sub LoadedNumbersFillTheListAndCanBeRemovedOrCleared()
        Dim file = Path.Combine(Path.GetTempPath(), "numbers.txt")
        ' The file mixes CRLF and LF line ends, and both must split into separate numbers.
        IO.File.WriteAllText(file, "09121111111" & vbCrLf & "09122222222" & vbLf & "09123333333")
        Using panel = Open(connected:=True)
            ' The click opens a modal open-file dialog. WhileModal finds it as a newly shown form
            ' and fills its file name box.
            WhileModal(Of Form)(Sub() Click(panel, panel.RadTreeView1.Nodes(0).Nodes(0).Nodes(1)),
                                Sub(dialog)
                                    ' Types the file's path as its name and presses Open.
                                    dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                    dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
                                End Sub)
            Assert.Equal({"09121111111", "09122222222", "09123333333"}, panel.ListBox1.Items.Cast(Of String).ToArray())
            Assert.Equal("لیست شماره ها : 3", panel.GroupBox1.Text)
            panel.ListBox1.SelectedIndex = 1
            ' Double-clicking removes the selected item, here the second number.
            Raise(panel.ListBox1, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal({"09121111111", "09123333333"}, panel.ListBox1.Items.Cast(Of String).ToArray())
            ' The menu item empties the list, and the group box caption count returns to 0.
            panel.خالیکردنلیستToolStripMenuItem.PerformClick()
            Assert.Equal(0, panel.ListBox1.Items.Count)
            Assert.Equal("لیست شماره ها : 0", panel.GroupBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SentAndReceivedListsFillTheGridWithHeadersAndCount()
        Seed(1000)
        Using panel = Open(connected:=True)
            ' One recipient is the panel's own number, so the send also puts one message in the
            ' received list.
            panel.smsnumber.Text = "09121111111," & Number
            panel.txtsms.Text = "salam"
            Click(panel, panel.RadTreeView1.Nodes(0).Nodes(2))
            Click(panel, panel.RadTreeView1.Nodes(1).Nodes(0))
            Assert.Equal(2, panel.DataGridView1.RowCount)
            Assert.Equal("2", panel.countlist.Text)
            ' Columns 1, 3, 4 and 5 carry the message text, time and date, sender and receiver
            ' headers.
            Assert.Equal({"متن پیام", "زمان و تاریخ", "فرستنده", "گیرنده"},
                         {1, 3, 4, 5}.Select(Function(i) panel.DataGridView1.Columns(i).HeaderText).ToArray())
            Assert.Equal("salam", panel.DataGridView1.Rows(0).Cells(1).Value)
            Click(panel, panel.RadTreeView1.Nodes(1).Nodes(1))
            Assert.Equal(1, panel.DataGridView1.RowCount)
            Assert.Equal("1", panel.countlist.Text)
            Assert.Equal(Number, panel.DataGridView1.Rows(0).Cells(5).Value)
            Click(panel, panel.RadTreeView1.Nodes(1).Nodes(2))
            ' Nodes(1).Nodes(2) lists both kinds: 2 sent + 1 received = 3.
            Assert.Equal("3", panel.countlist.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MessageListAlertsWhenTheServiceFails()
        Seed(1000)
        Using panel = Open(connected:=True)
            ' The default setmedia instance lives for the whole test run. An unknown signature
            ' there makes the message list call fail, and Finally restores it for later tests.
            Dim box = Global.Matab_Managment.My.MyProject.Forms.setmedia.TextBoxSignature
            box.Text = "UNKNOWN"
            Try
                Click(panel, panel.RadTreeView1.Nodes(1).Nodes(0))
            Finally
                box.Text = Signature
            End Try
            Assert.Equal("پیامی در لیست موجود نیست", panel.RadDesktopAlert1.ContentText)
            ' On failure the group box holding the list stays hidden.
            Assert.False(panel.RadGroupBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LettersCountWhileTypingAndMessagesCountEveryStarted160()
        Seed(1000)
        Using panel = Open(connected:=True)
            panel.txtsms.Text = New String("a"c, 200)
            ' smscont follows each text change and counts letters.
            Assert.Equal("200", panel.smscont.Text)
            Raise(panel.txtsms, "OnLeave", EventArgs.Empty)
            ' smscn updates only when the box is left: 200 letters started two 160-letter
            ' messages.
            Assert.Equal("2", panel.smscn.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsKeepNonBlankValuesAndShowThemWhenOpenedAgain()
        Seed(1000)
        ' The stored password is kept so the test can show that a blank entry leaves it unchanged.
        Dim storedPass = Matab_Managment.My.Settings.smspass
        Using panel = Open(connected:=True)
            WhileModal(Of setmedia)(Sub() panel.RadButtonElement1.PerformClick(),
                                    Sub(dialog)
                                        ' The leading and trailing spaces are trimmed before the
                                        ' value is stored, as the assert on "clinic" shows.
                                        dialog.smsuser.Text = " clinic "
                                        dialog.smspass.Text = "   "
                                        dialog.RadButton8.PerformClick()
                                        ' WhileModal returns only after the dialog closes, so the
                                        ' last button pressed must close it.
                                        dialog.RadButton9.PerformClick()
                                    End Sub)
            Assert.Equal("clinic", Matab_Managment.My.Settings.smsuser)
            Assert.Equal(storedPass, Matab_Managment.My.Settings.smspass)
            Dim shown As String = Nothing
            WhileModal(Of setmedia)(Sub() panel.RadButtonElement1.PerformClick(),
                                    Sub(dialog)
                                        shown = dialog.smsuser.Text
                                        dialog.RadButton9.PerformClick()
                                    End Sub)
            Assert.Equal("clinic", shown)
        End Using
    End Sub

    <Fact>
    Public Sub EscapeClosesThePanel()
        Seed(1000)
        ' There is no Using here because Escape closes the modeless form, and closing it disposes
        ' it.
        Dim panel = Open(connected:=True)
        Raise(panel, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(panel.IsDisposed)
    End Sub

    <Theory>
    <InlineData(GetType(m2))>
    <InlineData(GetType(m3))>
    Public Sub NoticesCloseThemselves(notice As Type)
        ' m3 reads sound\message.WAV from the program's folder, whatever the working directory.
        Environment.CurrentDirectory = Path.GetTempPath()
        Dim form = CType(Activator.CreateInstance(notice), Form)
        form.Show()
        Dim started = DateTime.Now
        ' Pumps messages every 20 ms for up to 5 seconds so the form's timers can run. The assert
        ' below then requires disposal between 1.5 and 4 seconds after Show.
        While Not form.IsDisposed AndAlso (DateTime.Now - started).TotalSeconds < 5
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(form.IsDisposed)
        Assert.InRange((DateTime.Now - started).TotalSeconds, 1.5, 4)
    End Sub

End Class
