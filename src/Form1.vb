''' <summary>
''' Builds an HTML page as plain text in TextBox1, which is the only state the handlers share. Most
''' menu handlers add a fixed snippet to the end of the current text, never at the caret. The
''' snippets cover document opening and closing, body tags with or without a background, headings,
''' paragraphs, images, form inputs and a sample table. The open handler replaces the whole text
''' with a chosen .html file, the new-page handler clears it after a Yes answer, and the save
''' handler writes it out as it stands. Nothing checks tag order, so the sequence of opening, body
''' and closing snippets is left to the user.
''' </summary>
Public Class Form1
    Private Sub BackgroundColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackgroundColorToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Appends an opening body tag whose background attribute holds placeholder text, which the
    ''' user must replace with an image file name or address.
    ''' </summary>
    Private Sub BackgroundImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackgroundImageToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body background=""image name with extension or photo source url"">"
    End Sub

    ''' <summary>
    ''' Appends the html, head and title lines joined by newlines, with no newline after the last
    ''' one. On an empty box the result is four lines ending in &lt;/head&gt;, and the next snippet
    ''' starts on that same line.
    ''' </summary>
    Private Sub DocumentOpeningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DocumentOpeningToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<html>" + vbNewLine + "<head>" + vbNewLine + "<title>Title of your site here</title>" + vbNewLine + "</head>"
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, so the form's closing events do not run and any unsaved
    ''' text is discarded without a prompt.
    ''' </summary>
    Private Sub ExitSoftwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitSoftwareToolStripMenuItem.Click
        End
    End Sub

    Private Sub NewWebPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewWebPageToolStripMenuItem.Click
        ' Clearing happens only on Yes; No leaves TextBox1 as it is, and nothing is saved in
        ' either case.
        Dim result As DialogResult = MessageBox.Show("Are you sure you would like to create a new web page? Any unsaved changes will be lost.", "Are you sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            TextBox1.Text = ""
        Else

        End If
    End Sub


    Private Sub OpenWebPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenWebPageToolStripMenuItem.Click
        OpenFileDialog1.Title = "Please Select Web Page" 'Defining the window title
        OpenFileDialog1.Filter = "Webpage Files|*.html" 'Defining the filter so the window only shows html files
        ' Cancelling returns before the file name is read, so TextBox1 keeps its current text.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then 'Displaying the dialog
            Return
        End If
        Dim Webpage_selected As String = OpenFileDialog1.FileName 'Saving the file name in a variable
        Dim webpage_opener As IO.StreamReader 'Declaring a stream so that value can be held
        ' The whole file is read in one call and the reader is closed before the text replaces,
        ' rather than appends to, the box contents.
        webpage_opener = My.Computer.FileSystem.OpenTextFileReader(Webpage_selected) 'Opening the text stream
        Dim webpage_String As String = webpage_opener.ReadToEnd 'Reading the data
        webpage_opener.Close()
        TextBox1.Text = webpage_String 'Displaying the data
    End Sub

    Private Sub SaveWebPageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveWebPageToolStripMenuItem.Click
        SaveFileDialog1.Title = "Please Select Web Page" 'Defining the window title
        SaveFileDialog1.Filter = "Webpage Files|*.html" 'Defining the filter so the window only shows html files
        ' Only an OK result writes; WriteAllText creates the file, or overwrites an existing one,
        ' with exactly the text in TextBox1.
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            System.IO.File.WriteAllText(SaveFileDialog1.FileName, TextBox1.Text)
        End If
    End Sub

    Private Sub DocumentClosingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DocumentClosingToolStripMenuItem.Click
        ' Appended with no newline before it, so it joins the end of the last line, such as
        ' directly after </body>.
        TextBox1.Text = TextBox1.Text + "</html>" 'Closing the document
    End Sub

    Private Sub OpenBodySectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenBodySectionToolStripMenuItem.Click
        ' Snippets are joined with no separator, so choosing Open Body Section and then Header 1
        ' gives "<body><h1>Your Text Here</h1>" on one line.
        TextBox1.Text = TextBox1.Text + "<body>" 'Opening body section
    End Sub

    Private Sub CloseBodySectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseBodySectionToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "</body>" 'Closing body section
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each colour handler appends a complete opening body tag with a bgcolor attribute, standing
    ''' in for Open Body Section rather than changing a body tag already in the text.
    ''' </summary>
    Private Sub RedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body bgcolor=""red"">" 'Opening body section for red backgrounded page
    End Sub

    Private Sub BlueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlueToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body bgcolor=""blue"">" 'Opening body section for blue backgrounded page
    End Sub

    Private Sub GreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GreenToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body bgcolor=""green"">" 'Opening body section for green backgrounded page
    End Sub

    Private Sub YellowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YellowToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body bgcolor=""yellow"">" 'Opening body section for yellow backgrounded page
    End Sub

    Private Sub WhiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhiteToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body bgcolor=""white"">" 'Opening body section for white backgrounded page
    End Sub

    Private Sub OrangeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrangeToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<body bgcolor=""orange"">" 'Opening body section for orange backgrounded page
    End Sub

    Private Sub Header1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Header1ToolStripMenuItem.Click
        ' Headings 1 to 5 differ only in the tag level and share the same placeholder text, which
        ' the user edits after inserting.
        TextBox1.Text = TextBox1.Text + "<h1>Your Text Here</h1>" 'Headerizing text
    End Sub

    Private Sub Header2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Header2ToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<h2>Your Text Here</h2>" 'Headerizing text
    End Sub

    Private Sub Header3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Header3ToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<h3>Your Text Here</h3>" 'Headerizing text
    End Sub

    Private Sub Header4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Header4ToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<h4>Your Text Here</h4>" 'Headerizing text
    End Sub

    Private Sub Header5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Header5ToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<h5>Your Text Here</h5>" 'Headerizing text
    End Sub

    Private Sub ParagraphTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParagraphTextToolStripMenuItem.Click
        ' The placeholder sits between the paragraph tags so the user can type over it without
        ' touching the markup.
        TextBox1.Text = TextBox1.Text + "<p>Your Paragraph Text Here</p>" 'Adding paragraphized text
    End Sub

    Private Sub CodeFormattedTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CodeFormattedTextToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<code>Your Code Formatted Text Here</code>" 'Adding code-formatted text

    End Sub

    Private Sub FromSystemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FromSystemToolStripMenuItem.Click
        ' The source is the fixed relative name logo.png, which a browser looks up next to the
        ' saved page file.
        TextBox1.Text = TextBox1.Text + "<img src=""logo.png"">" 'Adding an image
    End Sub

    Private Sub FromURLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FromURLToolStripMenuItem.Click
        ' Placeholder text the user must replace with an image address.
        TextBox1.Text = TextBox1.Text + "<img src=""image url here"">" 'Adding an image
    End Sub

    Private Sub TextFieldToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextFieldToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<input type=""text"">" 'Adding a text field
    End Sub

    Private Sub TextAreaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextAreaToolStripMenuItem.Click
        ' cols="40" sets the visible width to 40 characters; the text between the tags is the
        ' area's starting content.
        TextBox1.Text = TextBox1.Text + "<textarea cols=""40"">Text Area Text Here</textarea>" 'Adding a text area
    End Sub

    Private Sub CheckBoxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckBoxToolStripMenuItem.Click
        ' The checkbox, radio button and submit button all carry the same value "Text", which the
        ' user edits afterwards.
        TextBox1.Text = TextBox1.Text + "<input type=""checkbox"" value=""Text"">" 'Adding a checkbox
    End Sub

    Private Sub RadioButtonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RadioButtonToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<input type=""radio"" value=""Text"">" 'Adding a radio button
    End Sub

    Private Sub ButtonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ButtonToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<input type=""submit"" value=""Text"">" 'Adding a button
    End Sub

    ''' <summary>
    ''' Appends two table rows, a header row and one sample data row, with each tag on its own line.
    ''' Every line ends in a newline, so text added afterwards starts on a fresh line. The sample
    ''' row also uses th cells, and no table tag is added around the rows.
    ''' </summary>
    Private Sub InsertTableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsertTableToolStripMenuItem.Click
        TextBox1.Text = TextBox1.Text + "<tr>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<th>First Name</th>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<th>Last Name</th>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<th>Age</th>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "</tr>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<tr>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<th>John</th>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<th>Doe</th>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "<th>35</th>" + vbNewLine
        TextBox1.Text = TextBox1.Text + "</tr>" + vbNewLine
    End Sub
End Class
