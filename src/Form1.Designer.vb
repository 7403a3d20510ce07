<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Header1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Header2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Header3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Header4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Header5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParagraphTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodeFormattedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFieldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextAreaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FromURLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DocumentOpeningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentClosingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenBodySectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseBodySectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.InsertToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWebPageToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenWebPageToolStripMenuItem, Me.ToolStripSeparator2, Me.SaveWebPageToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitSoftwareToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewWebPageToolStripMenuItem
        '
        Me.NewWebPageToolStripMenuItem.Name = "NewWebPageToolStripMenuItem"
        Me.NewWebPageToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NewWebPageToolStripMenuItem.Text = "New Web Page"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'OpenWebPageToolStripMenuItem
        '
        Me.OpenWebPageToolStripMenuItem.Name = "OpenWebPageToolStripMenuItem"
        Me.OpenWebPageToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OpenWebPageToolStripMenuItem.Text = "Open Web Page"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'SaveWebPageToolStripMenuItem
        '
        Me.SaveWebPageToolStripMenuItem.Name = "SaveWebPageToolStripMenuItem"
        Me.SaveWebPageToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaveWebPageToolStripMenuItem.Text = "Save Web Page"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'ExitSoftwareToolStripMenuItem
        '
        Me.ExitSoftwareToolStripMenuItem.Name = "ExitSoftwareToolStripMenuItem"
        Me.ExitSoftwareToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitSoftwareToolStripMenuItem.Text = "Exit Software"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DocumentOpeningToolStripMenuItem, Me.DocumentClosingToolStripMenuItem, Me.ToolStripSeparator4, Me.OpenBodySectionToolStripMenuItem, Me.CloseBodySectionToolStripMenuItem, Me.ToolStripSeparator5, Me.BodyToolStripMenuItem, Me.HeaderToolStripMenuItem, Me.TextToolStripMenuItem, Me.FormInputToolStripMenuItem, Me.ImagesToolStripMenuItem, Me.TableToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.InsertToolStripMenuItem.Text = "Insert"
        '
        'HeaderToolStripMenuItem
        '
        Me.HeaderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Header1ToolStripMenuItem, Me.Header2ToolStripMenuItem, Me.Header3ToolStripMenuItem, Me.Header4ToolStripMenuItem, Me.Header5ToolStripMenuItem})
        Me.HeaderToolStripMenuItem.Name = "HeaderToolStripMenuItem"
        Me.HeaderToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.HeaderToolStripMenuItem.Text = "Header"
        '
        'Header1ToolStripMenuItem
        '
        Me.Header1ToolStripMenuItem.Name = "Header1ToolStripMenuItem"
        Me.Header1ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Header1ToolStripMenuItem.Text = "Header 1"
        '
        'Header2ToolStripMenuItem
        '
        Me.Header2ToolStripMenuItem.Name = "Header2ToolStripMenuItem"
        Me.Header2ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Header2ToolStripMenuItem.Text = "Header 2"
        '
        'Header3ToolStripMenuItem
        '
        Me.Header3ToolStripMenuItem.Name = "Header3ToolStripMenuItem"
        Me.Header3ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Header3ToolStripMenuItem.Text = "Header 3"
        '
        'Header4ToolStripMenuItem
        '
        Me.Header4ToolStripMenuItem.Name = "Header4ToolStripMenuItem"
        Me.Header4ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Header4ToolStripMenuItem.Text = "Header 4"
        '
        'Header5ToolStripMenuItem
        '
        Me.Header5ToolStripMenuItem.Name = "Header5ToolStripMenuItem"
        Me.Header5ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Header5ToolStripMenuItem.Text = "Header 5"
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParagraphTextToolStripMenuItem, Me.CodeFormattedTextToolStripMenuItem})
        Me.TextToolStripMenuItem.Name = "TextToolStripMenuItem"
        Me.TextToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.TextToolStripMenuItem.Text = "Text"
        '
        'ParagraphTextToolStripMenuItem
        '
        Me.ParagraphTextToolStripMenuItem.Name = "ParagraphTextToolStripMenuItem"
        Me.ParagraphTextToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ParagraphTextToolStripMenuItem.Text = "Paragraph Text"
        '
        'CodeFormattedTextToolStripMenuItem
        '
        Me.CodeFormattedTextToolStripMenuItem.Name = "CodeFormattedTextToolStripMenuItem"
        Me.CodeFormattedTextToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CodeFormattedTextToolStripMenuItem.Text = "Code Formatted Text"
        '
        'FormInputToolStripMenuItem
        '
        Me.FormInputToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextFieldToolStripMenuItem, Me.TextAreaToolStripMenuItem, Me.CheckBoxToolStripMenuItem, Me.RadioButtonToolStripMenuItem, Me.ButtonToolStripMenuItem})
        Me.FormInputToolStripMenuItem.Name = "FormInputToolStripMenuItem"
        Me.FormInputToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.FormInputToolStripMenuItem.Text = "Form Input"
        '
        'TextFieldToolStripMenuItem
        '
        Me.TextFieldToolStripMenuItem.Name = "TextFieldToolStripMenuItem"
        Me.TextFieldToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TextFieldToolStripMenuItem.Text = "Text Field"
        '
        'TextAreaToolStripMenuItem
        '
        Me.TextAreaToolStripMenuItem.Name = "TextAreaToolStripMenuItem"
        Me.TextAreaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TextAreaToolStripMenuItem.Text = "Text Area"
        '
        'CheckBoxToolStripMenuItem
        '
        Me.CheckBoxToolStripMenuItem.Name = "CheckBoxToolStripMenuItem"
        Me.CheckBoxToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CheckBoxToolStripMenuItem.Text = "Check Box"
        '
        'RadioButtonToolStripMenuItem
        '
        Me.RadioButtonToolStripMenuItem.Name = "RadioButtonToolStripMenuItem"
        Me.RadioButtonToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RadioButtonToolStripMenuItem.Text = "Radio Button"
        '
        'ButtonToolStripMenuItem
        '
        Me.ButtonToolStripMenuItem.Name = "ButtonToolStripMenuItem"
        Me.ButtonToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ButtonToolStripMenuItem.Text = "Button"
        '
        'ImagesToolStripMenuItem
        '
        Me.ImagesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FromSystemToolStripMenuItem, Me.FromURLToolStripMenuItem})
        Me.ImagesToolStripMenuItem.Name = "ImagesToolStripMenuItem"
        Me.ImagesToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ImagesToolStripMenuItem.Text = "Images"
        '
        'FromSystemToolStripMenuItem
        '
        Me.FromSystemToolStripMenuItem.Name = "FromSystemToolStripMenuItem"
        Me.FromSystemToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FromSystemToolStripMenuItem.Text = "From System"
        '
        'FromURLToolStripMenuItem
        '
        Me.FromURLToolStripMenuItem.Name = "FromURLToolStripMenuItem"
        Me.FromURLToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FromURLToolStripMenuItem.Text = "From URL"
        '
        'BodyToolStripMenuItem
        '
        Me.BodyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackgroundColorToolStripMenuItem, Me.BackgroundImageToolStripMenuItem})
        Me.BodyToolStripMenuItem.Name = "BodyToolStripMenuItem"
        Me.BodyToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BodyToolStripMenuItem.Text = "Body"
        '
        'BackgroundColorToolStripMenuItem
        '
        Me.BackgroundColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedToolStripMenuItem, Me.BlueToolStripMenuItem, Me.GreenToolStripMenuItem, Me.YellowToolStripMenuItem, Me.WhiteToolStripMenuItem, Me.OrangeToolStripMenuItem})
        Me.BackgroundColorToolStripMenuItem.Name = "BackgroundColorToolStripMenuItem"
        Me.BackgroundColorToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BackgroundColorToolStripMenuItem.Text = "Background Color"
        '
        'BackgroundImageToolStripMenuItem
        '
        Me.BackgroundImageToolStripMenuItem.Name = "BackgroundImageToolStripMenuItem"
        Me.BackgroundImageToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BackgroundImageToolStripMenuItem.Text = "Background Image"
        '
        'TableToolStripMenuItem
        '
        Me.TableToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertTableToolStripMenuItem})
        Me.TableToolStripMenuItem.Name = "TableToolStripMenuItem"
        Me.TableToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.TableToolStripMenuItem.Text = "Table"
        '
        'InsertTableToolStripMenuItem
        '
        Me.InsertTableToolStripMenuItem.Name = "InsertTableToolStripMenuItem"
        Me.InsertTableToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InsertTableToolStripMenuItem.Text = "Insert Table"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.SolidColorOnly = True
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 24)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(800, 426)
        Me.TextBox1.TabIndex = 1
        '
        'DocumentOpeningToolStripMenuItem
        '
        Me.DocumentOpeningToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DocumentOpeningToolStripMenuItem.Name = "DocumentOpeningToolStripMenuItem"
        Me.DocumentOpeningToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.DocumentOpeningToolStripMenuItem.Text = "Document Opening"
        '
        'DocumentClosingToolStripMenuItem
        '
        Me.DocumentClosingToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DocumentClosingToolStripMenuItem.Name = "DocumentClosingToolStripMenuItem"
        Me.DocumentClosingToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.DocumentClosingToolStripMenuItem.Text = "Document Closing"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(180, 6)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(180, 6)
        '
        'OpenBodySectionToolStripMenuItem
        '
        Me.OpenBodySectionToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OpenBodySectionToolStripMenuItem.Name = "OpenBodySectionToolStripMenuItem"
        Me.OpenBodySectionToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.OpenBodySectionToolStripMenuItem.Text = "Open Body Section"
        '
        'CloseBodySectionToolStripMenuItem
        '
        Me.CloseBodySectionToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CloseBodySectionToolStripMenuItem.Name = "CloseBodySectionToolStripMenuItem"
        Me.CloseBodySectionToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.CloseBodySectionToolStripMenuItem.Text = "Close Body Section"
        '
        'RedToolStripMenuItem
        '
        Me.RedToolStripMenuItem.Name = "RedToolStripMenuItem"
        Me.RedToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RedToolStripMenuItem.Text = "Red"
        '
        'BlueToolStripMenuItem
        '
        Me.BlueToolStripMenuItem.Name = "BlueToolStripMenuItem"
        Me.BlueToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BlueToolStripMenuItem.Text = "Blue"
        '
        'GreenToolStripMenuItem
        '
        Me.GreenToolStripMenuItem.Name = "GreenToolStripMenuItem"
        Me.GreenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.GreenToolStripMenuItem.Text = "Green"
        '
        'YellowToolStripMenuItem
        '
        Me.YellowToolStripMenuItem.Name = "YellowToolStripMenuItem"
        Me.YellowToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.YellowToolStripMenuItem.Text = "Yellow"
        '
        'WhiteToolStripMenuItem
        '
        Me.WhiteToolStripMenuItem.Name = "WhiteToolStripMenuItem"
        Me.WhiteToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WhiteToolStripMenuItem.Text = "White"
        '
        'OrangeToolStripMenuItem
        '
        Me.OrangeToolStripMenuItem.Name = "OrangeToolStripMenuItem"
        Me.OrangeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OrangeToolStripMenuItem.Text = "Orange"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Web Page Creator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewWebPageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents OpenWebPageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents SaveWebPageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ExitSoftwareToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HeaderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Header1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Header2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Header3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Header4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Header5ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ParagraphTextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CodeFormattedTextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FormInputToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextFieldToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextAreaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBoxToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RadioButtonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BodyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BackgroundColorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BackgroundImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ImagesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FromSystemToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FromURLToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsertTableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DocumentOpeningToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DocumentClosingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenBodySectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CloseBodySectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents RedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem As ToolStripMenuItem
End Class
