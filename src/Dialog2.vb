''' <summary>
''' The Extract dialog: the image map's image file name (TextBox1), width (TextBox2) and caption
''' (TextBox3). OK runs Form1's extraction and writes the whole image map into Form1's output from
''' the area lines kept in its hidden copy, so a second OK with other fields rebuilds the same map.
''' </summary>
Public Class Dialog2

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Call Form1.produce()
        Form1.TextBox10.Text = "<imagemap>" & vbNewLine & "Image:" & TextBox1.Text & "|" & TextBox2.Text & "|" & TextBox3.Text & vbNewLine & Form1.TextBox11.Text & "</imagemap>"
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
