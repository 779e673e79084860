' Turns an HTML image map and a matching table of link cells into lines of the form "rect x1 y1 x2
' y2 [[Page]]", which the user can then copy or save. The source text, read from a file or the
' clipboard, goes into three boxes: coord consumes TextBox3, link consumes TextBox7, and TextBox9
' keeps the original. produce alternates coord and link, so the nth coords attribute is paired
' with the nth "<td nowrap>" cell, and both must appear in the same order. Results pile up in
' TextBox10, which is the text copied and saved, and in TextBox11. The window has no border and is
' clipped to a rounded outline.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Each call handles the first remaining "&lt;td nowrap&gt;" cell in TextBox7. It writes one
    ''' output line using whatever coordinates coord last left in TextBox4, then puts the rest of
    ''' the text back into TextBox7 for the next call.
    ''' </summary>
    Sub link()
        TextBox8.Text = TextBox7.Text & "ENDD"
        Dim rest As String = TextBox8.Text
        ' The appended "ENDD" marks the end, so the cell slice below runs from the cell to the end
        ' of the text.
        Dim restEnd As Integer = rest.IndexOf("ENDD")
        Dim cellStart As Integer = rest.IndexOf("<td nowrap>")
        ' A "<td nowrap>" at any index is processed; when none is left IndexOf gives -1 and
        ' nothing is added.
        If cellStart > -1 Then
            Dim fromCell As String = rest.Substring(cellStart, restEnd - cellStart)
            TextBox5.Text = fromCell
            ' Skipping 8 characters is enough to get past the start of this "<td nowrap>", so the
            ' next call finds the following cell.
            Dim nextSearch As Integer = cellStart + 8
            Dim unread As String = rest.Substring(nextSearch)
            TextBox7.Text = unread

            Dim cell As String = TextBox5.Text
            Dim hrefStart As Integer = cell.IndexOf("<a href=" & Chr(34))
            Dim titleStart As Integer = cell.IndexOf("TITLE")
            ' This skips the 9 characters of `<a href="` and 7 more characters of the link target.
            ' The page name stops two characters before "TITLE", which drops the closing quote and
            ' the space: `<a href="abcdefgPage" TITLE=` gives "Page". A cell that lacks either
            ' marker makes Substring throw ArgumentOutOfRangeException.
            Dim pageStart As Integer = hrefStart + 16
            Dim page As String = cell.Substring(pageStart, titleStart - 2 - pageStart)
            TextBox6.Text = page
            ' With "10 20 110 60" in TextBox4 and "Page" in TextBox6, this appends "rect 10 20 110
            ' 60 [[Page]]".
            TextBox10.Text = TextBox10.Text + "rect " & TextBox4.Text & " [[" & TextBox6.Text & "]]" & vbNewLine
            TextBox11.Text = TextBox11.Text + "rect " & TextBox4.Text & " [[" & TextBox6.Text & "]]" & vbNewLine
        End If
    End Sub
    ''' <summary>
    ''' Each call takes the first remaining coords attribute in TextBox3, provided it comes before a
    ''' "&lt;/map&gt;". It turns the value into space-separated numbers in TextBox4 and stores the
    ''' text after it back in TextBox3. When there is no such attribute nothing changes, and link
    ''' reuses the previous coordinates.
    ''' </summary>
    Sub coord()
        TextBox1.Text = TextBox3.Text & "ENDD" & " END"
        Dim rest As String = TextBox1.Text
        Dim mapEnd As Integer = rest.IndexOf("</map>")
        Dim coordsStart As Integer = rest.IndexOf("coords")
        Dim toMapEnd As Integer = mapEnd - coordsStart
        If toMapEnd > 1 And coordsStart > -1 Then
            ' The slice reaches 14 characters past the start of "</map>", the end of "</map>" and
            ' the 8 character suffix, so the input may end right at "</map>".
            Dim fromCoords As String = rest.Substring(coordsStart, mapEnd + 14 - coordsStart)
            TextBox2.Text = fromCoords
            ' Skipping 8 characters passes `coords="`, so the next call finds the following
            ' attribute.
            Dim unread As String = rest.Substring(coordsStart + 8)
            Dim area As String = TextBox2.Text
            Dim attributeStart As Integer = area.IndexOf("coords=")
            ' The value runs to the first `">` in the slice, so coords must be the last attribute
            ' of its tag: `coords="10,20,110,60">` yields "10,20,110,60".
            Dim valueEnd As Integer = area.IndexOf(Chr(34) & ">")
            Dim valueStart As Integer = attributeStart + 8
            Dim coordinates As String = area.Substring(valueStart, valueEnd - valueStart)
            TextBox3.Text = unread
            ' The return value is dropped. The conversion works only because strText is ByRef and
            ' rewrites coordinates, so "10,20,110,60" becomes "10 20 110 60".
            Call ReplaceCharacters(coordinates, ",", " ")
            TextBox4.Text = coordinates
        End If
    End Sub
    ''' <summary>
    ''' Each single character of strUnwanted is replaced in turn with strRepl, so ",;" would turn
    ''' both commas and semicolons into strRepl. An empty strUnwanted leaves the text unchanged.
    ''' </summary>
    Function ReplaceCharacters(ByRef strText As String, ByRef strUnwanted As String, ByRef strRepl As String) As String
        Dim count As Integer
        For count = 1 To Len(strUnwanted)
            strText = Replace(strText, Mid(strUnwanted, count, 1), strRepl)
        Next count
        ReplaceCharacters = strText
    End Function
    ''' <summary>
    ''' Clears TextBox10 but keeps TextBox11. It then replaces the whole of TextBox3, TextBox9 and
    ''' TextBox7 with the clipboard text, because each selection covers its box's entire contents
    ''' when Paste runs. This is the clipboard counterpart of openfile.
    ''' </summary>
    Sub insert()
        TextBox10.SelectionStart = 0
        TextBox10.SelectionLength = Len(TextBox10.Text)
        TextBox10.Text = Nothing
        TextBox9.SelectionStart = 0
        TextBox9.SelectionLength = Len(TextBox9.Text)
        TextBox3.SelectAll()
        TextBox7.SelectAll()
        TextBox3.Paste()
        TextBox9.Paste()
        TextBox7.Paste()
    End Sub
    Sub openfile()
        Dim FD As New OpenFileDialog
        FD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        FD.Filter = "HTML Files (*.html)|*.html|All Files (*.*)|*.*"
        ' Cancelling the dialog leaves all three boxes as they were.
        If FD.ShowDialog(Me) = DialogResult.OK Then
            Dim FC As String = FD.FileName
            TextBox9.Text = File.ReadAllText(FC)
            TextBox3.Text = File.ReadAllText(FC)
            TextBox7.Text = File.ReadAllText(FC)
        End If
    End Sub
    Sub produce()
        ' Output is appended to whatever TextBox10 already holds.
        TextBox10.SelectionStart = 0
        TextBox10.SelectionLength = Len(TextBox10.Text)
        Dim pass As Integer
        ' 300 passes cap the output at 300 lines. Once both sources are exhausted, the remaining
        ' passes change nothing.
        For pass = 1 To 300
            Call coord()
            Call link()
        Next
    End Sub
    Sub copy()
        ' Selecting the whole box first makes Copy put all of TextBox10 on the clipboard.
        TextBox10.SelectionStart = 0
        TextBox10.SelectionLength = Len(TextBox10.Text)
        TextBox10.Copy()
    End Sub
    Sub save()
        Dim SD As New SaveFileDialog
        SD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        SD.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If SD.ShowDialog(Me) = DialogResult.OK Then
            Dim SC As String = SD.FileName
            ' Only TextBox10 is written; TextBox11 is not saved.
            File.WriteAllText(SC, TextBox10.Text)
        End If

    End Sub

    Private Sub RadMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem1.Click
        Call save()
    End Sub

    Private Sub RadMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem2.Click
        Application.Exit()
    End Sub

    Private Sub RadImageButtonElement1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement1.Click
        Call produce()
    End Sub

    Private Sub RadImageButtonElement4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call copy()
    End Sub

    Private Sub RadImageButtonElement2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement2.Click
        Call insert()
    End Sub

    Private Sub RadImageButtonElement3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement3.Click
        Call openfile()
    End Sub

    Private Sub RadImageButtonElement6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement6.Click
        Dim address As String = "http://wiki.example/index.php/Main_Page"
        ' Opens the address with the system's default handler.
        Process.Start(address)
    End Sub

    Private Sub RadImageButtonElement7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement7.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub RadImageButtonElement8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement8.Click
        Dialog1.Visible = True
    End Sub

    Private Sub RadImageButtonElement5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement5.Click
        Call save()
    End Sub

    Private Sub RadImageButtonElement4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement4.Click
        Call copy()
    End Sub

    Private Sub RadMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem3.Click
        Call openfile()
    End Sub

    Private Sub RadMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call produce()
    End Sub

    Private Sub RadImageButtonElement9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement9.Click
        Application.Exit()
    End Sub

    Private Sub RadImageButtonElement10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement10.Click
        Dialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears Dialog2's three boxes, the source boxes and both outputs for a fresh start. TextBox4
    ''' keeps its last coordinates.
    ''' </summary>
    Private Sub RadImageButtonElement11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadImageButtonElement11.Click
        Dialog2.TextBox1.Text = Nothing
        Dialog2.TextBox2.Text = Nothing
        Dialog2.TextBox3.Text = Nothing
        TextBox9.Text = Nothing
        TextBox10.Text = Nothing
        TextBox11.Text = Nothing
        TextBox3.Text = Nothing
        TextBox7.Text = Nothing
    End Sub

    Private Sub RadMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadMenuItem5.Click
        Dialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' The outline is rebuilt on every resize so the clip follows the new size. Corners are quarter
    ''' arcs of radius 10, and GraphicsPath joins each arc to the next line with a straight segment.
    ''' The bottom edge sits 30 pixels above Height, so a 400 by 300 form is cut along y = 270.
    ''' </summary>
    Private Sub form1_resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize


        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ' The bottom edge of the outline
        Dim bottom As Integer
        Dim outline As New System.Drawing.Drawing2D.GraphicsPath

        bottom = Me.Height - 30
        outline.StartFigure()
        outline.AddArc(New Rectangle(0, 0, 20, 20), 180, 90)
        'top left

        outline.AddLine(40, 0, Me.Width - 40, 0)
        outline.AddArc(New Rectangle(Me.Width - 20, 0, 20, 20), -90, 90)
        'top right

        outline.AddLine(Me.Width, 40, Me.Width, bottom - 40)
        outline.AddArc(New Rectangle(Me.Width - 20, bottom - 20, 20, 20), 0, 90)
        'bottom right

        outline.AddLine(Me.Width - 40, bottom, 40, bottom)
        outline.AddArc(New Rectangle(0, bottom - 20, 20, 20), 90, 90)
        'bottom left


        outline.CloseFigure()

        Dim oldRegion As Region = Me.Region
        ' The new Region is assigned before the old one is disposed, so the form never holds a
        ' disposed Region.
        Me.Region = New Region(outline)
        outline.Dispose()
        If oldRegion IsNot Nothing Then oldRegion.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the same outline once at load, using the same steps as form1_resize.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ' The bottom edge of the outline
        Dim bottom As Integer
        Dim outline As New System.Drawing.Drawing2D.GraphicsPath

        bottom = Me.Height - 30
        outline.StartFigure()
        outline.AddArc(New Rectangle(0, 0, 20, 20), 180, 90)
        'top left

        outline.AddLine(40, 0, Me.Width - 40, 0)
        outline.AddArc(New Rectangle(Me.Width - 20, 0, 20, 20), -90, 90)
        'top right

        outline.AddLine(Me.Width, 40, Me.Width, bottom - 40)
        outline.AddArc(New Rectangle(Me.Width - 20, bottom - 20, 20, 20), 0, 90)
        'bottom right

        outline.AddLine(Me.Width - 40, bottom, 40, bottom)
        outline.AddArc(New Rectangle(0, bottom - 20, 20, 20), 90, 90)
        'bottom left


        outline.CloseFigure()

        Me.Region = New Region(outline)
    End Sub

    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F1 shows Dialog1, as RadImageButtonElement8 does. The same check is repeated for the
        ' ribbon, TextBox9 and TextBox10.
        If e.KeyCode = Keys.F1 Then
            Dialog1.Visible = True
        End If
    End Sub

    Private Sub RadRibbonBar1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadRibbonBar1.KeyUp
        If e.KeyCode = Keys.F1 Then
            Dialog1.Visible = True
        End If
    End Sub

    Private Sub TextBox9_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox9.KeyUp
        If e.KeyCode = Keys.F1 Then
            Dialog1.Visible = True
        End If
    End Sub

    Private Sub TextBox10_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox10.KeyUp
        If e.KeyCode = Keys.F1 Then
            Dialog1.Visible = True
        End If
    End Sub

End Class
