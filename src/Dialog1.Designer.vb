<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(376, 190)
        Me.Label1.Text = "Content Map Converter turns the code of a concept map saved as a web page into MediaWiki image map code." & vbNewLine & vbNewLine & _
            "1. Import Code opens the saved .html page, or copy the page's code and use Paste Code. It shows under Cmap Code." & vbNewLine & _
            "2. Extract asks for the image's file name, width and caption; OK writes the image map, one rect line for each area of the map, under Mediawiki code." & vbNewLine & _
            "3. Copy puts the code on the clipboard, and Save writes it to a text file." & vbNewLine & _
            "4. Start Over empties the boxes for the next map." & vbNewLine & vbNewLine & _
            "F1 opens this help; Exit or Close ends the program."
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(313, 210)
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Dialog1
        '
        Me.AcceptButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(400, 245)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button

End Class
