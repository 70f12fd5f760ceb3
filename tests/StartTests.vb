''' <summary>
''' Starts the application and drives the form's three buttons. The first test runs the real message
''' loop and reads the form's defaults from an Application.Idle handler, because App.Run blocks
''' until the form closes. The other tests use the form from Open directly. The link test puts a
''' stub desktop opener ahead of PATH, so the click can be observed without launching a browser.
''' </summary>
Public Class StartTests
    <Fact>
    Sub Program_opens_the_window_with_its_defaults_and_OK_closes_it()
        Dim App As New Global.ECSections.My.MyApplication
        Dim Seen As Tool_Steel_Data = Nothing
        Dim Shown As New List(Of Object)
        Dim Check As EventHandler = Nothing
        ' Check is declared first so that the lambda can unhook itself; it must remove the handler
        ' before clicking, or later idle events would read a disposed form.
        Check = Sub()
                    Seen = Application.OpenForms.OfType(Of Tool_Steel_Data).FirstOrDefault
                    If Seen Is Nothing OrElse Not Seen.Visible Then Exit Sub
                    RemoveHandler Application.Idle, Check
                    Shown.AddRange({Seen.TabControl1.SelectedTab Is Seen.TabPage1, Seen.Cmb_Country.Text, Seen.TreeView1.Nodes.Count,
                                    Seen.ImageList1.Images.Count, Seen.PictureBox11.Image IsNot Nothing, Seen.PictureBox27.Image IsNot Nothing,
                                    Seen.Txb1_2.Text, Seen.Txb_y.Text, Seen.Txb_xy.Text, Seen.Cmb_Height.Text, Seen.Cmb_TimeSpace.Text})
                    ' Clicking OK closes the form, which ends App.Run and lets the asserts below
                    ' run.
                    Seen.Button1.PerformClick()
                End Sub
        AddHandler Application.Idle, Check
        App.Run(New String() {})
        ' Single values are compared through ToString, so the expected text follows the current
        ' culture's decimal separator.
        Assert.Equal(New Object() {True, "中国", SteelType_China.GetLength(0), 9, True, True, "100", 0.15F.ToString, 0.26025F.ToString, "10", "3s"}, Shown)
        Assert.True(Seen.IsDisposed)
    End Sub

    <Fact>
    Sub Exit_closes_the_window()
        Dim Form As Tool_Steel_Data = Open()
        Form.Button2.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Sub More_resources_hands_the_address_to_the_desktop_opener_and_the_window_stays_open()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Dim Opener As String = IO.Path.Combine(Folder, "xdg-open"), Seen As String = Opener & ".log"
        ' The script writes its first argument to a temporary file and then renames it, so the
        ' poll below never reads a half-written log.
        IO.File.WriteAllText(Opener, "#!/bin/sh" & vbLf & "printf %s ""$1"" > """ & Seen & ".tmp"" && mv """ & Seen & ".tmp"" """ & Seen & """" & vbLf)
        ' The script must be executable before it can be found on PATH.
        Diagnostics.Process.Start("chmod", "+x " & Opener).WaitForExit()
        Dim Path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Folder & IO.Path.PathSeparator & Path)
        Try
            Using Form As Tool_Steel_Data = Open()
                ' OnLinkClicked is protected, so it is called through reflection to raise
                ' LinkClicked as a real click would.
                Form.LinkLabel1.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(Form.LinkLabel1, {New LinkLabelLinkClickedEventArgs(Form.LinkLabel1.Links(0))})
                ' The opener runs as a separate process, so the log is polled for up to ten
                ' seconds.
                Dim Until As Date = Now.AddSeconds(10)
                Do Until IO.File.Exists(Seen) OrElse Now > Until
                    Threading.Thread.Sleep(50)
                Loop
                Assert.True(IO.File.Exists(Seen), "xdg-open was not called")
                Assert.Equal("http://raldavex.ys168.com", IO.File.ReadAllText(Seen))
                Assert.False(Form.IsDisposed)
                Assert.True(Form.Visible)
            End Using
        Finally
            ' PATH is process-wide, so it is restored or later tests would still find the stub.
            Environment.SetEnvironmentVariable("PATH", Path)
            IO.Directory.Delete(Folder, True)
        End Try
    End Sub
End Class
