''' <summary>
''' Each job through the program's own Form1 (its default instance, as the start and the dialogs
''' join it), shown on the test's display and clicked through the ribbon.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' A concept map web page with two areas and their two link cells.
    Private Const Page As String = "<html><body>" & vbNewLine &
        "<img src=""cmap.jpg"" usemap=""#m"">" & vbNewLine &
        "<map name=""m"">" & vbNewLine &
        "<area shape=""rect"" href=""x"" coords=""10,20,110,60"">" & vbNewLine &
        "<area shape=""rect"" href=""y"" coords=""200,20,300,60"">" & vbNewLine &
        "</map>" & vbNewLine &
        "<table>" & vbNewLine &
        "<tr><td nowrap><a href=""http://Heart"" TITLE=""Heart"">Heart</a></td></tr>" & vbNewLine &
        "<tr><td nowrap><a href=""http://Lung_Anatomy"" TITLE=""Lung"">Lung</a></td></tr>" & vbNewLine &
        "</table>" & vbNewLine &
        "</body></html>" & vbNewLine

    ' Code cut from the first link cell to the end of the map.
    Private Const Cells As String = "<td nowrap><a href=""http://Heart"" TITLE=""Heart"">Heart</a></td>" & vbNewLine &
        "<td nowrap><a href=""http://Lung_Anatomy"" TITLE=""Lung"">Lung</a></td>" & vbNewLine &
        "<map name=""m"">" & vbNewLine &
        "<area shape=""rect"" href=""x"" coords=""10,20,110,60"">" & vbNewLine &
        "<area shape=""rect"" href=""y"" coords=""200,20,300,60"">" & vbNewLine &
        "</map>"

    Private Shared ReadOnly Areas As String() = {"rect 10 20 110 60 [[Heart]]", "rect 200 20 300 60 [[Lung_Anatomy]]"}

    Private ReadOnly Form As Form1 = Global.ContentMapConverter.My.MyProject.Forms.Form1
    Private ReadOnly Extractor As Dialog2 = Global.ContentMapConverter.My.MyProject.Forms.Dialog2

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Extractor.Dispose()
        Global.ContentMapConverter.My.MyProject.Forms.Dialog1.Dispose()
    End Sub

    ''' <summary>Clicks the ribbon's button with this text, on its own tab.</summary>
    Private Sub Click(text As String)
        Dim button As Button = Find(Form.RadRibbonBar1, text)
        Dim page As Control = button
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        button.PerformClick()
    End Sub

    Private Shared Function Find(parent As Control, text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = text Then Return child
            Dim found As Button = Find(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Extract, then the image's name, width and caption in Dialog2 and OK once it shows.</summary>
    Private Sub Extract(name As String, width As String, caption As String)
        Dim fill As EventHandler = Nothing
        fill = Sub()
                   If Not Extractor.Visible Then Return
                   RemoveHandler Application.Idle, fill
                   Extractor.TextBox1.Text = name
                   Extractor.TextBox2.Text = width
                   Extractor.TextBox3.Text = caption
                   Extractor.OK_Button.PerformClick()
               End Sub
        AddHandler Application.Idle, fill
        Click("Extract")
    End Sub

    Private Shared Function ImageMap(header As String) As String()
        Return {"<imagemap>", header, Areas(0), Areas(1), "</imagemap>"}
    End Function

    <Fact>
    Public Sub ExtractWritesTheImageMapAndASecondOkRebuildsIt()
        Form.TextBox9.Text = Page
        Form.TextBox3.Text = Page
        Form.TextBox7.Text = Page
        Extract("Heart.jpg", "600", "Heart and lung")
        Assert.Equal(ImageMap("Image:Heart.jpg|600|Heart and lung"), Form.TextBox10.Lines)
        Extract("Map.png", "400", "Again")
        Assert.Equal(ImageMap("Image:Map.png|400|Again"), Form.TextBox10.Lines)
    End Sub

    <Fact>
    Public Sub PasteCodeThenExtractTakesTheClipboardInPlaceOfEarlierInput()
        Form.TextBox3.Text = Cells
        Form.TextBox7.Text = Cells
        Clipboard.SetText(Page)
        Click("Paste Code")
        Assert.Equal(Page, Form.TextBox9.Text)
        Extract("Heart.jpg", "600", "Heart and lung")
        Assert.Equal(ImageMap("Image:Heart.jpg|600|Heart and lung"), Form.TextBox10.Lines)
    End Sub

    <Fact>
    Public Sub CopyPutsTheOutputOnTheClipboard()
        Form.TextBox10.Text = Areas(0)
        Click("Copy")
        Assert.Equal(Areas(0), Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub StartOverClearsTheBoxesAndTheExtractFields()
        Extractor.TextBox1.Text = "Heart.jpg"
        Extractor.TextBox2.Text = "600"
        Extractor.TextBox3.Text = "Heart and lung"
        Form.TextBox9.Text = Page
        Form.TextBox10.Text = Areas(0)
        Form.TextBox11.Text = Areas(0)
        Form.TextBox3.Text = Page
        Form.TextBox7.Text = Page
        Click("Start Over")
        For Each box In {Extractor.TextBox1, Extractor.TextBox2, Extractor.TextBox3, Form.TextBox3, Form.TextBox7, Form.TextBox9, Form.TextBox10, Form.TextBox11}
            Assert.Equal("", box.Text)
        Next
    End Sub

    <Fact>
    Public Sub TheRibbonRoutesHelpToItsHandler()
        Click("Help")
        Assert.True(Global.ContentMapConverter.My.MyProject.Forms.Dialog1.Visible)
    End Sub

    ''' <summary>
    ''' The extraction ends without error after the last area, takes code that ends right at
    ''' "&lt;/map&gt;", and takes a link cell at the very start of the code.
    ''' </summary>
    <Theory>
    <InlineData(Page)>
    <InlineData(Cells & vbNewLine)>
    <InlineData(Cells)>
    Public Sub ProduceWritesOneLineForEachArea(code As String)
        Form.TextBox3.Text = code
        Form.TextBox7.Text = code
        Form.produce()
        Assert.Equal(Areas, Form.TextBox11.Lines.Where(Function(line) line <> ""))
    End Sub
End Class
