' Each test goes through Form1's menus as a user's click does; the dialogs are answered by the test.
Public Class Form1Tests
    ''' <summary>
    ''' Walks the menu bar one level per name and returns the last item found; Single throws when a
    ''' level has no item with that text or has more than one, so a renamed or duplicated menu item
    ''' fails the test at this point.
    ''' </summary>
    Private Shared Function Item(f As Form1, ParamArray path As String()) As ToolStripMenuItem
        Dim items As ToolStripItemCollection = f.MainMenuStrip.Items
        Dim found As ToolStripMenuItem = Nothing
        For Each name As String In path
            found = items.OfType(Of ToolStripMenuItem)().Single(Function(i) i.Text = name)
            items = found.DropDownItems
        Next
        Return found
    End Function

    ''' <summary>
    ''' Single requires exactly one TextBox among the form's own controls, so a box moved into a
    ''' container, or a second box, makes every test fail here.
    ''' </summary>
    Private Shared Function Box(f As Form1) As TextBox
        Return f.Controls.OfType(Of TextBox)().Single()
    End Function

    ' Clicks File > item while a timer answers each modal dialog it opens, in turn, with the next
    ' button of answers, after typing fileName, if any, into a file dialog's name box. A dialog
    ' without that button, or with no answer left for it, is closed. Returns the dialogs' titles.
    Private Shared Function ClickAnswering(f As Form1, itemName As String, fileName As String, ParamArray answers As String()) As List(Of String)
        Dim answered As New List(Of Form), titles As New List(Of String)
        ' A Tick is handled by the UI thread's message loop, and a modal dialog runs such a loop,
        ' so the timer can answer dialogs while the click below is still blocked inside them.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick,
                Sub()
                    ' The answered list keeps a dialog from being counted twice on later ticks
                    ' while it is still open.
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(d) Not answered.Contains(d))
                    If dialog Is Nothing Then Return
                    answered.Add(dialog)
                    titles.Add(dialog.Text)
                    Dim name As ComboBox = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    If name IsNot Nothing Then name.Text = fileName
                    ' titles.Count - 1 is this dialog's place in the order of opening, so for Save
                    ' the first dialog gets "Save" and the second "OK"; the length check keeps
                    ' that index in range, and removing "&" lets a mnemonic caption such as "&Yes"
                    ' match "Yes".
                    Dim button As Button = dialog.Controls.OfType(Of Button)().FirstOrDefault(Function(b) titles.Count <= answers.Length AndAlso b.Text.Replace("&", "") = answers(titles.Count - 1))
                    ' Pressed after this tick returns, so that the timer goes on to answer a dialog it opens.
                    If button Is Nothing Then dialog.Close() Else dialog.BeginInvoke(New Action(AddressOf button.PerformClick))
                End Sub
            t.Start()
            ' PerformClick returns only after the menu handler and every dialog it opened have
            ' finished, so the timer is still running for all of them.
            Item(f, "File", itemName).PerformClick()
        End Using
        Return titles
    End Function

    ' Writes text to a new .html file in the temporary folder and returns its path.
    Private Shared Function PageFile(text As String) As String
        ' A GUID name keeps files from different tests apart; the files are left in the temporary
        ' folder.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".html")
        IO.File.WriteAllText(file, text)
        Return file
    End Function

    Private Shared Function Run(command As String, arguments As String) As String
        ' Redirecting output requires UseShellExecute to be False.
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            ' Output is read to the end before waiting, so a full pipe cannot leave the child
            ' blocked while this thread waits for it to exit.
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            ' Trim drops xdotool's trailing newline, so a window id can be pasted into a later
            ' command line.
            Return output.Trim()
        End Using
    End Function

    ' Starts the built program as the README does and returns its process and its window's id.
    Private Shared Function StartProgram(ByRef window As String) As Process
        ' The assembly path is quoted so that a path containing spaces reaches mono as one
        ' argument.
        Dim p As Process = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do
            ' xdotool treats the name as a regular expression; the anchors demand the exact title.
            window = Run("xdotool", "search --name ""^Web Page Creator$""")
            ' After 30 seconds the process is returned with an empty window id, and the caller's
            ' assertion reports the failure.
            If window <> "" OrElse watch.Elapsed.TotalSeconds > 30 Then Return p
            Threading.Thread.Sleep(200)
        Loop
    End Function

    <Fact>
    Sub Start_OpensTheWindowWithMenusIconAndTextBox()
        Dim window As String = Nothing
        Using p As Process = StartProgram(window)
            ' Read before Kill, and Kill comes before the assertions, so a failed assertion cannot
            ' leave the program running.
            Dim running As Boolean = Not p.HasExited
            If running Then p.Kill()
            Assert.NotEqual("", window)
            Assert.True(running)
        End Using
        Using f As New Form1()
            ' The menu bar must hold exactly these two top-level items, in this order.
            Assert.Equal({"File", "Insert"}, f.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
            Assert.NotNull(f.Icon)
            Assert.NotNull(Box(f))
        End Using
    End Sub

    <Fact>
    Sub NewWebPage_YesEmptiesTheText()
        Using f As New Form1()
            Box(f).Text = "<p>old</p>"
            Assert.Equal({"Are you sure?"}, ClickAnswering(f, "New Web Page", Nothing, "Yes"))
            Assert.Equal("", Box(f).Text)
        End Using
    End Sub

    <Fact>
    Sub OpenWebPage_ReplacesTheTextWithTheFile()
        Dim file As String = PageFile("<html>" & vbNewLine & "</html>")
        Using f As New Form1()
            Box(f).Text = "old"
            Assert.Equal({"Please Select Web Page"}, ClickAnswering(f, "Open Web Page", file, "Open"))
            Assert.Equal("<html>" & vbNewLine & "</html>", Box(f).Text)
        End Using
    End Sub

    <Fact>
    Sub SaveWebPage_WritesTheTextReplacingTheFile()
        ' The old content is longer than the new text, so the exact comparison below fails if
        ' saving leaves a tail of the old file.
        Dim file As String = PageFile("a longer page that was there before")
        Using f As New Form1()
            Box(f).Text = "<p>new</p>"
            ' A second dialog follows the file dialog and is answered "OK".
            ClickAnswering(f, "Save Web Page", file, "Save", "OK")
            Assert.Equal("<p>new</p>", IO.File.ReadAllText(file))
        End Using
    End Sub

    <Fact>
    Sub DeclinedDialogs_LeaveTheTextAndTheFile()
        Dim file As String = PageFile("on disk")
        Using f As New Form1()
            Box(f).Text = "kept"
            ' Each declined dialog must leave both the box and the file unchanged.
            ClickAnswering(f, "New Web Page", Nothing, "No")
            ClickAnswering(f, "Open Web Page", file, "Cancel")
            Assert.Equal("kept", Box(f).Text)
            ClickAnswering(f, "Save Web Page", file, "Cancel")
            Assert.Equal("on disk", IO.File.ReadAllText(file))
        End Using
    End Sub

    <Fact>
    Sub ExitSoftware_EndsTheProcess()
        Dim window As String = Nothing
        Using p As Process = StartProgram(window)
            Try
                Assert.NotEqual("", window)
                ' The click lands 20 by 12 pixels inside the window, where the File menu is
                ' expected to be.
                Run("xdotool", "mousemove --window " & window & " 20 12 click 1")
                ' Gives the menu time to open before the keys are sent.
                Threading.Thread.Sleep(500)
                ' The test relies on Up then Return reaching Exit Software in the opened menu.
                Run("xdotool", "key Up Return")
                ' WaitForExit returns False once 10 seconds pass without the process ending.
                Assert.True(p.WaitForExit(10000))
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

    ' Clicks each Insert item in turn, starting from some text, and returns what the box then holds.
    Private Shared Function Insert(ParamArray paths As String()()) As String
        ' A fresh form for each call, so every expected string starts from "before" alone.
        Using f As New Form1()
            Box(f).Text = "before"
            For Each path As String() In paths
                ' Each path is prefixed with the Insert menu; the expected strings show that each
                ' inserted snippet is appended after the existing text.
                Item(f, {"Insert"}.Concat(path).ToArray()).PerformClick()
            Next
            Return Box(f).Text
        End Using
    End Function

    <Fact>
    Sub DocumentOpeningAndClosing()
        ' The opening snippet ends after the title line, and the closing snippet follows it with
        ' no line break in between.
        Assert.Equal("before<html>" & vbNewLine & "<head>" & vbNewLine & "<title>Title of your site here</title>" & vbNewLine & "</head></html>",
                     Insert({"Document Opening"}, {"Document Closing"}))
    End Sub

    <Fact>
    Sub BodySection()
        Assert.Equal("before<body></body>", Insert({"Open Body Section"}, {"Close Body Section"}))
    End Sub

    <Fact>
    Sub BackgroundColor()
        Dim colours As String() = {"Red", "Blue", "Green", "Yellow", "White", "Orange"}
        ' Each colour is lowercased in the tag, so "Red" gives <body bgcolor="red">; all six are
        ' clicked in this order.
        Assert.Equal("before" & String.Concat(colours.Select(Function(c) "<body bgcolor=""" & c.ToLower() & """>")),
                     Insert(colours.Select(Function(c) {"Body", "Background Color", c}).ToArray()))
    End Sub

    <Fact>
    Sub BackgroundImage()
        Assert.Equal("before<body background=""image name with extension or photo source url"">", Insert({"Body", "Background Image"}))
    End Sub

    <Fact>
    Sub Headers()
        Dim levels As Integer() = {1, 2, 3, 4, 5}
        ' For n = 1 the item Header > Header 1 must add <h1>Your Text Here</h1>.
        Assert.Equal("before" & String.Concat(levels.Select(Function(n) "<h" & n & ">Your Text Here</h" & n & ">")),
                     Insert(levels.Select(Function(n) {"Header", "Header " & n}).ToArray()))
    End Sub

    <Fact>
    Sub Text()
        Assert.Equal("before<p>Your Paragraph Text Here</p><code>Your Code Formatted Text Here</code>",
                     Insert({"Text", "Paragraph Text"}, {"Text", "Code Formatted Text"}))
    End Sub

    <Fact>
    Sub FormInputs()
        Assert.Equal("before<input type=""text""><textarea cols=""40"">Text Area Text Here</textarea><input type=""checkbox"" value=""Text"">" &
                     "<input type=""radio"" value=""Text""><input type=""submit"" value=""Text"">",
                     Insert({"Form Input", "Text Field"}, {"Form Input", "Text Area"}, {"Form Input", "Check Box"},
                            {"Form Input", "Radio Button"}, {"Form Input", "Button"}))
    End Sub

    <Fact>
    Sub Images()
        Assert.Equal("before<img src=""logo.png""><img src=""image url here"">", Insert({"Images", "From System"}, {"Images", "From URL"}))
    End Sub

    <Fact>
    Sub Table()
        ' Every row and cell ends with a line break, including the final </tr>.
        Assert.Equal("before<tr>" & vbNewLine & "<th>First Name</th>" & vbNewLine & "<th>Last Name</th>" & vbNewLine & "<th>Age</th>" & vbNewLine &
                     "</tr>" & vbNewLine & "<tr>" & vbNewLine & "<th>John</th>" & vbNewLine & "<th>Doe</th>" & vbNewLine & "<th>35</th>" & vbNewLine &
                     "</tr>" & vbNewLine, Insert({"Table", "Insert Table"}))
    End Sub
End Class
