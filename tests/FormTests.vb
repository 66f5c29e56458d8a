''' <summary>
''' Each test writes its own layout and sheet where Form1 reads them, shows the real form so that
''' Form1_Load runs, and drives it through its controls' own events.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Both files sit beside the executable and are deleted in Dispose, so each test reads only the
    ''' lines and sheet it wrote itself.
    ''' </summary>
    Private ReadOnly InfPath As String = Application.StartupPath & "\Destinator.inf"
    Private ReadOnly PngPath As String = Application.StartupPath & "\Destinator.png"
    ''' <summary>
    ''' Open creates a new form for each test, and Dispose closes it only if Open ran.
    ''' </summary>
    Private Form As DestinatorSkinMaker.Form1

    ' Rows 1 to 7. The sheet below holds MUTE in red at 10,20, the zoom frame in blue at 50,0
    ' and the plus symbol in lime at 0,0.
    Private ReadOnly Layout() As String = {
        "; a plain line that the editor lists and writes back",
        "::P,MAIN_SCREEN_MUTE,10,20,30,10",
        "::P,Zoom_Button,50,0,50,40",
        "::P,Zoom_Plus,0,0,39,20",
        "::CT_VERT,MAINSCREEN_SPEAKER,a,b,c,11,12,30,10,d,e,f,g,h",
        "::CT_HOR,MAINSCREEN_SPEAKER,a,b,c,21,22,30,10,d,e,f,g,h",
        "::CT_VERT,MAINSCREEN_ZOOM_IN,a,b,c,364,100,50,40,d,e,f,g,h"}

    ''' <summary>
    ''' The layout must be written before the form is created, because the form reads both files as
    ''' soon as it loads. The rectangles in the sheet do not overlap, so the drawing order does not
    ''' change any pixel.
    ''' </summary>
    Private Sub Open(ByVal ParamArray lines() As String)
        IO.File.WriteAllLines(InfPath, lines)
        ' A size of 100 by 40 is the blue frame's right and bottom edge (50+50, 0+40), so every
        ' ::P rectangle in Layout lies inside the sheet.
        Using sheet As New Bitmap(100, 40)
            Using g As Graphics = Graphics.FromImage(sheet)
                g.Clear(Color.White)
                g.FillRectangle(Brushes.Red, 10, 20, 30, 10)
                g.FillRectangle(Brushes.Blue, 50, 0, 50, 40)
                g.FillRectangle(Brushes.Lime, 0, 0, 39, 20)
            End Using
            sheet.Save(PngPath, Imaging.ImageFormat.Png)
        End Using
        ' The form is stored before Show, so Dispose still closes it if a later assert fails.
        Form = New DestinatorSkinMaker.Form1
        Form.Show()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' The True argument also searches controls nested inside the panels. If no control has the
        ' name, indexing the empty result throws, so the test fails instead of getting Nothing.
        Return Form.Controls.Find(name, True)(0)
    End Function

    Private Function Rows() As String()
        ' Item order is compared with the written lines, so the tests expect the list to keep file
        ' order.
        Dim list As ListView = Find("ListView1")
        Return list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
    End Function

    ' Raises OnMouseDown, OnMouseMove or OnMouseClick on a control, as a real pointer would.
    Private Shared Sub Mouse(ByVal c As Control, ByVal handler As String, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        ' The handler name must match a protected Control method exactly. Otherwise GetMethod
        ' returns Nothing and Invoke throws. The event has a click count of 1 and a wheel delta of
        ' 0, and x and y are relative to the control.
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {New MouseEventArgs(button, 1, x, y, 0)})
    End Sub

    ''' <summary>
    ''' File.Delete does nothing when a file is absent, so cleanup also works when Open never wrote
    ''' the files.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
        IO.File.Delete(InfPath)
        IO.File.Delete(PngPath)
    End Sub

    <Fact>
    Public Sub LoadListsEveryLineCutsGraphicsAndPlacesBoxes()
        Open(Layout)
        ' All seven lines are expected in the list, the comment line included.
        Assert.Equal(Layout, Rows())
        Dim speaker As PictureBox = Find("PictureBox6")
        ' Pixel 0,0 of the speaker image must be red, which means the image was cut from MUTE's
        ' source rectangle at 10,20.
        Assert.Equal(Color.Red.ToArgb(), CType(speaker.Image, Bitmap).GetPixel(0, 0).ToArgb())
        Assert.Same(Find("Panel1"), speaker.Parent)
        Assert.True(speaker.Visible)
        ' The bounds are fields 6 to 9 of the CT_VERT line.
        Assert.Equal(New Rectangle(11, 12, 30, 10), speaker.Bounds)
        ' The tag is the line's row number counted from 1: the speaker line is Layout(4), so its
        ' tag is 5.
        Assert.Equal(5, speaker.Tag)
        Dim landscape As PictureBox = Find("PictureBox27")
        Assert.Same(Find("Panel2"), landscape.Parent)
        Assert.True(landscape.Visible)
        Assert.Equal(New Rectangle(21, 22, 30, 10), landscape.Bounds)
        Assert.Equal(6, landscape.Tag)
        ' The expected location is the line's 364,100 shifted by 6 and 10.
        Assert.Equal(New Point(370, 110), Find("PictureBox9").Location)
    End Sub

    <Fact>
    Public Sub LoadPlacesNothingForMisplacedTagsOrUnknownNamesAndTheLastLineWins()
        ' The lines are an indented line, a commented-out ::P line, an unknown name, and the same
        ' speaker twice.
        Open("  ::CT_VERT,MAINSCREEN_SMS_BTN,a,b,c,1,2,3,4,d,e,f,g,h",
             "; ::P,Zoom_Minus,0,0,10,10",
             "::CT_VERT,MAINSCREEN_NOT_KNOWN,a,b,c,1,2,3,4,d,e,f,g,h",
             "::CT_VERT,MAINSCREEN_SPEAKER,a,b,c,11,12,30,10,d,e,f,g,h",
             "::CT_VERT,MAINSCREEN_SPEAKER,a,b,c,40,50,30,10,d,e,f,g,h")
        Assert.Equal(5, Rows().Length)
        Assert.False(Find("PictureBox16").Visible)
        ' No image is expected because the only Zoom_Minus line is commented out.
        Assert.Null(CType(Find("PictureBox10"), PictureBox).Image)
        For Each c As Control In Find("Panel1").Controls.Cast(Of Control).Concat(Find("Panel2").Controls.Cast(Of Control))
            Assert.True(c.Tag Is Nothing OrElse c Is Find("PictureBox6"), c.Name)
        Next
        Assert.Equal(New Point(40, 50), Find("PictureBox6").Location)
        ' Both the location and the tag (row 5) come from the last speaker line, not from row 4.
        Assert.Equal(5, Find("PictureBox6").Tag)
    End Sub

    <Fact>
    Public Sub DragShowsTheBoxAndRewritesItsLine()
        Open(Layout)
        Dim speaker As Control = Find("PictureBox6")
        ' A left press selects the box: the labels show its name and its graphic, the number boxes
        ' show x, y, width and height, and its row is selected and shown in TextBox1.
        Mouse(speaker, "OnMouseDown", MouseButtons.Left, 5, 5)
        Assert.Equal("MAINSCREEN_SPEAKER", Find("Label5").Text)
        Assert.Equal("MAIN_SCREEN_MUTE", Find("Label6").Text)
        Assert.Equal({11D, 12D, 30D, 10D}, {"NumericUpDown1", "NumericUpDown2", "NumericUpDown3", "NumericUpDown4"}.Select(Function(n) CType(Find(n), NumericUpDown).Value))
        Assert.True(CType(Find("ListView1"), ListView).Items(4).Selected)
        Assert.Equal(Layout(4), Find("TextBox1").Text)
        Mouse(speaker, "OnMouseMove", MouseButtons.Left, 12, 9)
        ' Moving the pointer from 5,5 to 12,9 is a shift of 7,4, so 11,12 becomes 18,16. Only
        ' fields 6 and 7 of the row are rewritten.
        Assert.Equal(New Point(18, 16), speaker.Location)
        Assert.Equal("::CT_VERT,MAINSCREEN_SPEAKER,a,b,c,18,16,30,10,d,e,f,g,h", Rows()(4))
        Assert.Equal(Rows()(4), Find("TextBox1").Text)

        Dim frame As Control = Find("PictureBox12")
        Mouse(frame, "OnMouseDown", MouseButtons.Left, 1, 1)
        Mouse(frame, "OnMouseMove", MouseButtons.Left, 3, 1)
        ' A 2-pixel drag of the frame moves PictureBox9 from 370 to 372.
        Assert.Equal(372, Find("PictureBox9").Left)
    End Sub

    <Fact>
    Public Sub RightButtonAndMoveAtTheGrabPointRewriteNothing()
        ' The extra trailing field shows that a line left untouched comes back exactly as written.
        Dim line As String = "::CT_VERT,MAINSCREEN_SPEAKER,a,b,c,11,12,30,10,d,e,f,g,h,kept"
        Open(line)
        Dim speaker As Control = Find("PictureBox6")
        Mouse(speaker, "OnMouseDown", MouseButtons.Right, 5, 5)
        Mouse(speaker, "OnMouseMove", MouseButtons.Right, 12, 9)
        ' "Name" is still shown, so a right press selects nothing.
        Assert.Equal("Name", Find("Label5").Text)
        Mouse(speaker, "OnMouseDown", MouseButtons.Left, 5, 5)
        ' A move with zero offset from the grab point must leave both the location and the line
        ' unchanged.
        Mouse(speaker, "OnMouseMove", MouseButtons.Left, 5, 5)
        Assert.Equal(New Point(11, 12), speaker.Location)
        Assert.Equal({line}, Rows())
    End Sub

    <Fact>
    Public Sub SaveWritesEveryRowInOrderAndTruncates()
        Open(Layout)
        ' The edited item text shows that Save writes the list's text, not the original lines.
        CType(Find("ListView1"), ListView).Items(0).Text = ";"
        Dim landscape As Control = Find("PictureBox27")
        Mouse(landscape, "OnMouseDown", MouseButtons.Left, 5, 5)
        ' A drag of 1,2 moves 21,22 to 22,24.
        Mouse(landscape, "OnMouseMove", MouseButtons.Left, 6, 7)
        CType(Find("Button1"), Button).PerformClick()
        Dim expected() As String = CType(Layout.Clone(), String())
        expected(0) = ";"
        expected(5) = "::CT_HOR,MAINSCREEN_SPEAKER,a,b,c,22,24,30,10,d,e,f,g,h"
        ' The first row is now shorter, so an exact line-by-line match also shows that no old
        ' bytes remain at the end of the file.
        Assert.Equal(expected, IO.File.ReadAllLines(InfPath))
    End Sub

    <Fact>
    Public Sub PanelMovesByTheDragAndComesToTheFrontOnClick()
        Open(Layout)
        Dim portrait As Control = Find("Panel1")
        Dim landscape As Control = Find("Panel2")
        Dim start As Point = landscape.Location
        Mouse(landscape, "OnMouseDown", MouseButtons.Left, 10, 10)
        Mouse(landscape, "OnMouseMove", MouseButtons.Left, 25, 40)
        Assert.Equal(New Point(start.X + 15, start.Y + 30), landscape.Location)
        ' A lower child index is nearer the front, so the portrait panel starts in front of the
        ' landscape one.
        Assert.True(Form.Controls.GetChildIndex(portrait) < Form.Controls.GetChildIndex(landscape))
        Mouse(landscape, "OnMouseClick", MouseButtons.Left, 10, 10)
        Assert.True(Form.Controls.GetChildIndex(landscape) < Form.Controls.GetChildIndex(portrait))
    End Sub

    <Fact>
    Public Sub QvgaAndVgaResizeThePreviews()
        Open(Layout)
        CType(Find("RadioButton2"), RadioButton).Checked = True
        ' Portrait is 242 wide and 322 high, and landscape swaps the two values.
        Assert.Equal(New Size(242, 322), Find("Panel1").Size)
        Assert.Equal(New Size(322, 242), Find("Panel2").Size)
        CType(Find("RadioButton1"), RadioButton).Checked = True
        Assert.Equal(New Size(482, 642), Find("Panel1").Size)
        Assert.Equal(New Size(642, 482), Find("Panel2").Size)
    End Sub
End Class
