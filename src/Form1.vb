' Loads a line-based layout description and a sprite sheet from the program folder, shows every
' line as a row in a list, and lets the user drag on-screen elements to rewrite their coordinates
' before saving the list back over the same file. Form1_Load cuts sprites out of the sheet for
' lines tagged ::P and positions two parallel sets of picture boxes from ::CT_VERT and ::CT_HOR
' lines, storing in each box's Tag the 1-based row of the line that placed it. The per-box
' MouseDown and MouseMove handlers pass their box to PictureBox_MouseDown and
' PictureBox_MouseMove, which use that Tag to select and rewrite the matching row. The grab offset
' in x1 and y1 is shared by every draggable box and both panels, so it always holds the point from
' the most recent left-button press. Button1 saves, and it is enabled only after the load has run
' to its end.
Imports System.IO
Imports System.Text
Public Class Form1
    ''' <summary>
    ''' Horizontal grab offset inside the pressed control, in that control's own coordinates, set on
    ''' each left-button MouseDown; typed Object, so the drag arithmetic and comparisons using it
    ''' are late-bound.
    ''' </summary>
    Private x1 As Object
    ''' <summary>
    ''' Vertical counterpart of x1, written and read at the same points.
    ''' </summary>
    Private y1 As Object

    ''' <summary>
    ''' Declares the GDI BitBlt raster copy from gdi32 through a Declare statement, which resolves
    ''' the library entry at the first call.
    ''' </summary>
    Public Declare Function BitBlt Lib "gdi32" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As IntPtr, ByVal nYSrc As Integer, ByVal dwRop As UInt32) As Integer

    ''' <summary>
    ''' Reads the layout file into ListView1 row by row, builds the sprite previews and places the
    ''' boxes, then centres the icon overlays and labels once all bounds are final. A malformed line
    ''' throws part way, which ends the load with Save still disabled and the wait cursor still set.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Showing the form before the read lets it paint while the loop runs, and DoEvents on each
        ' tagged line keeps it responsive. Save stays off until every line is listed, so it cannot
        ' write back part of the file.
        Button1.Enabled = False
        Me.Show()
        Me.Cursor = Cursors.WaitCursor
        Dim FileName As String
        Dim Fields() As String
        ' Drops the trailing backslash that StartupPath has at a drive root, so the separator is
        ' not doubled; a leading \\ of a network path stays. A missing file throws here.
        FileName = Application.StartupPath.TrimEnd("\"c) & "\Destinator.inf"
        ' Default is the system ANSI code page. The save writes with the same encoding, so the
        ' text returns in the code page it was read in. The file is read whole and closed at once,
        ' so a line that throws in the loop below leaves it neither open nor locked.
        Dim reader As New StringReader(File.ReadAllText(FileName, System.Text.Encoding.Default))
        ' The sheet comes from the same folder; a Bitmap built from a file keeps that file open
        ' for as long as the image lives, and the sheet's pixel format becomes the format of every
        ' cut below.
        PictureBox1.Image = New Bitmap(Application.StartupPath.TrimEnd("\"c) & "\Destinator.png")

        ' Peek returns -1 only once the text is exhausted, so every line, blank ones included,
        ' becomes a row and is written back by Save; a final line break does not add an empty row.
        While reader.Peek <> -1
            Dim item As New ListViewItem
            item.Text = reader.ReadLine()
            ' Adding the row before any tag check is what makes ListView1.Items.Count equal this
            ' line's 1-based number in the Tag assignments below.
            ListView1.Items.Add(item)
            ' InStr is 1-based and returns 0 when the text is absent, so = 1 means the line starts
            ' with the tag. A sprite line needs at least six comma fields: Fields(1) is the name
            ' and Fields(2) to Fields(5) the x, y, width and height of the cut in the sheet.
            If InStr(item.Text, "::P,") = 1 Then
                Application.DoEvents()
                Fields = Split(item.Text, ",")
                ' The string fields convert to Integer implicitly, and a non-numeric one throws.
                ' For example "::P, Zoom_Plus, 10, 20, 32, 32" cuts a 32 by 32 block whose corner
                ' is at (10, 20); a rectangle reaching outside the sheet makes Clone below throw.
                Dim r As New Rectangle(Fields(2), Fields(3), Fields(4), Fields(5))
                Dim b As Bitmap
                ' b takes the sheet's pixel format so the clone needs no conversion;
                ' Graphics.FromImage cannot draw on an indexed format, so the sheet must be a
                ' non-indexed image.
                b = New Bitmap(r.Width, r.Height, PictureBox1.Image.PixelFormat)
                Dim g As Graphics = Graphics.FromImage(b)
                ' The cut is drawn into b rather than kept, so b stays valid after the sheet copy
                ' and the cut are disposed at the end of this block.
                Using sheet As New Bitmap(PictureBox1.Image), part As Bitmap = sheet.Clone(r, b.PixelFormat)
                    g.DrawImage(part, 0, 0)
                End Using
                ' One bitmap b is shared by every box its name feeds: Zoom_Button fills the four
                ' zoom backgrounds of both sets, and each other name fills one box per set. Trim
                ' allows spaces after the commas; a name matching none of these leaves b shown
                ' nowhere.
                If Trim(Fields(1)) = "Zoom_Button" Then PictureBox12.Image = b
                If Trim(Fields(1)) = "Zoom_Button" Then PictureBox23.Image = b
                If Trim(Fields(1)) = "Zoom_Button" Then PictureBox13.Image = b
                If Trim(Fields(1)) = "Zoom_Button" Then PictureBox22.Image = b

                ' The plus and minus icons go on the overlay boxes that the end of Form1_Load
                ' centres over the zoom backgrounds.
                If Trim(Fields(1)) = "Zoom_Plus" Then PictureBox9.Image = b
                If Trim(Fields(1)) = "Zoom_Plus" Then PictureBox18.Image = b
                If Trim(Fields(1)) = "Zoom_Minus" Then PictureBox10.Image = b
                If Trim(Fields(1)) = "Zoom_Minus" Then PictureBox17.Image = b

                If Trim(Fields(1)) = "MAIN_SCREEN_MUTE" Then PictureBox6.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_MUTE" Then PictureBox27.Image = b
                If Trim(Fields(1)) = "SCREEN_MAP_TITLE" Then PictureBox5.Image = b
                If Trim(Fields(1)) = "SCREEN_MAP_TITLE" Then PictureBox28.Image = b

                If Trim(Fields(1)) = "MAIN_SCREEN_HOME" Then PictureBox3.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_HOME" Then PictureBox30.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_MENU" Then PictureBox4.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_MENU" Then PictureBox29.Image = b

                If Trim(Fields(1)) = "MAIN_SCREEN_DATA_LEFT" Then PictureBox11.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_DATA_LEFT" Then PictureBox24.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_DATA_RIGHT" Then PictureBox14.Image = b
                If Trim(Fields(1)) = "MAIN_SCREEN_DATA_RIGHT" Then PictureBox21.Image = b

                If Trim(Fields(1)) = "GPS_Green" Then PictureBox7.Image = b
                If Trim(Fields(1)) = "GPS_Green" Then PictureBox26.Image = b
                If Trim(Fields(1)) = "MAINSCREEN_BATTERY_BTN_01" Then PictureBox8.Image = b
                If Trim(Fields(1)) = "MAINSCREEN_BATTERY_BTN_01" Then PictureBox25.Image = b

                If Trim(Fields(1)) = "MAINSCREEN_TMC_BTN_03" Then PictureBox15.Image = b
                If Trim(Fields(1)) = "MAINSCREEN_TMC_BTN_03" Then PictureBox20.Image = b
                If Trim(Fields(1)) = "MAINSCREEN_SMS_BTN_01" Then PictureBox16.Image = b
                If Trim(Fields(1)) = "MAINSCREEN_SMS_BTN_01" Then PictureBox19.Image = b

                ' The sheet copy and the cut are released above and the Graphics here; b stays
                ' alive because the preview boxes display it.
                g.Dispose()
            End If


            ' Lines tagged ::CT_VERT place the first set of boxes and need at least nine fields:
            ' Fields(1) names the element and Fields(5) to Fields(8) give left, top, width and
            ' height, the same four fields PictureBox_MouseMove later rewrites.
            If InStr(item.Text, "::CT_VERT") = 1 Then
                Application.DoEvents()
                Fields = Split(item.Text, ",")
                ' For the zoom elements the background box is moved and both it and its icon
                ' overlay are shown; the overlay itself is positioned after the loop, once the
                ' background's bounds are final.
                If Trim(Fields(1)) = "MAINSCREEN_ZOOM_IN" Then
                    PictureBox9.Visible = True
                    PictureBox12.Visible = True
                    PictureBox12.Left = Fields(5)
                    PictureBox12.Top = Fields(6)
                    PictureBox12.Width = Fields(7)
                    PictureBox12.Height = Fields(8)
                    ' Tag holds the 1-based row of this line, and the mouse handlers subtract 1 to
                    ' index ListView1. If a name appears on two lines, the later line sets both
                    ' the bounds and the Tag.
                    PictureBox12.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_ZOOM_OUT" Then
                    PictureBox10.Visible = True
                    PictureBox13.Visible = True
                    PictureBox13.Left = Fields(5)
                    PictureBox13.Top = Fields(6)
                    PictureBox13.Width = Fields(7)
                    PictureBox13.Height = Fields(8)
                    PictureBox13.Tag = ListView1.Items.Count
                End If
                ' Each remaining name moves and shows exactly one box of this set and links it to
                ' its row the same way; the order of Visible and the bounds does not matter here.
                If Trim(Fields(1)) = "MAINSCREEN_SPEAKER" Then
                    PictureBox6.Left = Fields(5)
                    PictureBox6.Top = Fields(6)
                    PictureBox6.Width = Fields(7)
                    PictureBox6.Height = Fields(8)
                    PictureBox6.Visible = True
                    PictureBox6.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_STATUSBAR" Then
                    PictureBox5.Left = Fields(5)
                    PictureBox5.Top = Fields(6)
                    PictureBox5.Width = Fields(7)
                    PictureBox5.Height = Fields(8)
                    PictureBox5.Visible = True
                    PictureBox5.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_EMERGENCY_BTN" Then
                    PictureBox3.Left = Fields(5)
                    PictureBox3.Top = Fields(6)
                    PictureBox3.Width = Fields(7)
                    PictureBox3.Height = Fields(8)
                    PictureBox3.Visible = True
                    PictureBox3.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_PLAN_BTN" Then
                    PictureBox4.Left = Fields(5)
                    PictureBox4.Top = Fields(6)
                    PictureBox4.Width = Fields(7)
                    PictureBox4.Height = Fields(8)
                    PictureBox4.Visible = True
                    PictureBox4.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_POWER_SAT_DATA" Then
                    PictureBox11.Left = Fields(5)
                    PictureBox11.Top = Fields(6)
                    PictureBox11.Width = Fields(7)
                    PictureBox11.Height = Fields(8)
                    PictureBox11.Visible = True
                    PictureBox11.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_COMPASS_BTN" Then
                    PictureBox14.Left = Fields(5)
                    PictureBox14.Top = Fields(6)
                    PictureBox14.Width = Fields(7)
                    PictureBox14.Height = Fields(8)
                    PictureBox14.Visible = True
                    PictureBox14.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_SATELLITE_BTN" Then
                    PictureBox7.Left = Fields(5)
                    PictureBox7.Top = Fields(6)
                    PictureBox7.Width = Fields(7)
                    PictureBox7.Height = Fields(8)
                    PictureBox7.Visible = True
                    PictureBox7.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_POWERSTATE_BTN" Then
                    PictureBox8.Left = Fields(5)
                    PictureBox8.Top = Fields(6)
                    PictureBox8.Width = Fields(7)
                    PictureBox8.Height = Fields(8)
                    PictureBox8.Visible = True
                    PictureBox8.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_TMC_BTN" Then
                    PictureBox15.Left = Fields(5)
                    PictureBox15.Top = Fields(6)
                    PictureBox15.Width = Fields(7)
                    PictureBox15.Height = Fields(8)
                    PictureBox15.Visible = True
                    PictureBox15.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_SMS_BTN" Then
                    PictureBox16.Left = Fields(5)
                    PictureBox16.Top = Fields(6)
                    PictureBox16.Width = Fields(7)
                    PictureBox16.Height = Fields(8)
                    PictureBox16.Visible = True
                    PictureBox16.Tag = ListView1.Items.Count
                End If
            End If

            ' ::CT_HOR lines use the same names and field layout but place the second set of
            ' boxes, so the two sets are edited independently and each box tracks its own row.
            If InStr(item.Text, "::CT_HOR") = 1 Then
                Application.DoEvents()
                Fields = Split(item.Text, ",")
                If Trim(Fields(1)) = "MAINSCREEN_ZOOM_IN" Then
                    PictureBox18.Visible = True
                    PictureBox23.Visible = True
                    PictureBox23.Left = Fields(5)
                    PictureBox23.Top = Fields(6)
                    PictureBox23.Width = Fields(7)
                    PictureBox23.Height = Fields(8)
                    PictureBox23.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_ZOOM_OUT" Then
                    PictureBox17.Visible = True
                    PictureBox22.Visible = True
                    PictureBox22.Left = Fields(5)
                    PictureBox22.Top = Fields(6)
                    PictureBox22.Width = Fields(7)
                    PictureBox22.Height = Fields(8)
                    PictureBox22.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_SPEAKER" Then
                    PictureBox27.Left = Fields(5)
                    PictureBox27.Top = Fields(6)
                    PictureBox27.Width = Fields(7)
                    PictureBox27.Height = Fields(8)
                    PictureBox27.Visible = True
                    PictureBox27.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_STATUSBAR" Then
                    PictureBox28.Left = Fields(5)
                    PictureBox28.Top = Fields(6)
                    PictureBox28.Width = Fields(7)
                    PictureBox28.Height = Fields(8)
                    PictureBox28.Visible = True
                    PictureBox28.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_EMERGENCY_BTN" Then
                    PictureBox30.Left = Fields(5)
                    PictureBox30.Top = Fields(6)
                    PictureBox30.Width = Fields(7)
                    PictureBox30.Height = Fields(8)
                    PictureBox30.Visible = True
                    PictureBox30.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_PLAN_BTN" Then
                    PictureBox29.Left = Fields(5)
                    PictureBox29.Top = Fields(6)
                    PictureBox29.Width = Fields(7)
                    PictureBox29.Height = Fields(8)
                    PictureBox29.Visible = True
                    PictureBox29.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_POWER_SAT_DATA" Then
                    PictureBox24.Left = Fields(5)
                    PictureBox24.Top = Fields(6)
                    PictureBox24.Width = Fields(7)
                    PictureBox24.Height = Fields(8)
                    PictureBox24.Visible = True
                    PictureBox24.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_COMPASS_BTN" Then
                    PictureBox21.Left = Fields(5)
                    PictureBox21.Top = Fields(6)
                    PictureBox21.Width = Fields(7)
                    PictureBox21.Height = Fields(8)
                    PictureBox21.Visible = True
                    PictureBox21.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_SATELLITE_BTN" Then
                    PictureBox26.Left = Fields(5)
                    PictureBox26.Top = Fields(6)
                    PictureBox26.Width = Fields(7)
                    PictureBox26.Height = Fields(8)
                    PictureBox26.Visible = True
                    PictureBox26.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_POWERSTATE_BTN" Then
                    PictureBox25.Left = Fields(5)
                    PictureBox25.Top = Fields(6)
                    PictureBox25.Width = Fields(7)
                    PictureBox25.Height = Fields(8)
                    PictureBox25.Visible = True
                    PictureBox25.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_TMC_BTN" Then
                    PictureBox20.Left = Fields(5)
                    PictureBox20.Top = Fields(6)
                    PictureBox20.Width = Fields(7)
                    PictureBox20.Height = Fields(8)
                    PictureBox20.Visible = True
                    PictureBox20.Tag = ListView1.Items.Count
                End If
                If Trim(Fields(1)) = "MAINSCREEN_SMS_BTN" Then
                    PictureBox19.Left = Fields(5)
                    PictureBox19.Top = Fields(6)
                    PictureBox19.Width = Fields(7)
                    PictureBox19.Height = Fields(8)
                    PictureBox19.Visible = True
                    PictureBox19.Tag = ListView1.Items.Count
                End If
            End If
        End While
        reader.Close()
        ' Centring runs after the loop because the zoom backgrounds only have their final bounds
        ' there. Left is the background's left plus half the width difference: Left 100, Width 61
        ' and an overlay Width of 20 give 100 + 30.5 - 10 = 120.5, which CInt rounds to the even
        ' 120.
        PictureBox9.Left = CInt(PictureBox12.Left + ((PictureBox12.Width / 2) - (PictureBox9.Width / 2)))
        PictureBox9.Top = CInt(PictureBox12.Top + ((PictureBox12.Height / 2) - (PictureBox9.Height / 2)))
        PictureBox10.Left = CInt(PictureBox13.Left + ((PictureBox13.Width / 2) - (PictureBox10.Width / 2)))
        PictureBox10.Top = CInt(PictureBox13.Top + ((PictureBox13.Height / 2) - (PictureBox10.Height / 2)))


        ' Label7 is centred the same way on the box that MAINSCREEN_COMPASS_BTN placed in the
        ' vertical set; Label8 below does this for the horizontal set.
        Label7.Left = CInt(PictureBox14.Left + ((PictureBox14.Width / 2) - (Label7.Width / 2)))
        Label7.Top = CInt(PictureBox14.Top + ((PictureBox14.Height / 2) - (Label7.Height / 2)))

        ' Same centring for the horizontal set's zoom icons over their backgrounds.
        PictureBox18.Left = CInt(PictureBox23.Left + ((PictureBox23.Width / 2) - (PictureBox18.Width / 2)))
        PictureBox18.Top = CInt(PictureBox23.Top + ((PictureBox23.Height / 2) - (PictureBox18.Height / 2)))
        PictureBox17.Left = CInt(PictureBox22.Left + ((PictureBox22.Width / 2) - (PictureBox17.Width / 2)))
        PictureBox17.Top = CInt(PictureBox22.Top + ((PictureBox22.Height / 2) - (PictureBox17.Height / 2)))

        Label8.Left = CInt(PictureBox21.Left + ((PictureBox21.Width / 2) - (Label8.Width / 2)))
        Label8.Top = CInt(PictureBox21.Top + ((PictureBox21.Height / 2) - (Label8.Height / 2)))

        ' The list stays hidden, and Save off, until every line is loaded and the row numbers held
        ' in Tag are final.
        ListView1.Visible = True
        Button1.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Overwrites the layout file with the current text of every row in list order, so rows changed
    ''' by dragging are saved in place and untouched rows come back exactly as read. The encoding
    ''' matches the load, and every line, the last included, ends with a line break.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FileName As String
        ' Cursor.Current holds only until messages are next processed; the write loop does not
        ' yield, so the wait cursor stays for the whole save.
        Cursor.Current = Cursors.WaitCursor
        FileName = Application.StartupPath.TrimEnd("\"c) & "\Destinator.inf"
        ' False truncates the existing file instead of appending to it.
        Dim writer As New StreamWriter(FileName, False, System.Text.Encoding.Default)
        For x As Integer = 0 To ListView1.Items.Count - 1
            writer.WriteLine(ListView1.Items(x).Text)
        Next

        writer.Close()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shared start of a drag for every element box, called by the per-box MouseDown handlers with
    ''' the box as sender. sender is Object, so Left, Top, Width, Height and Tag are late-bound; Tag
    ''' must hold the row number set during load, and each bound must lie within its NumericUpDown's
    ''' Minimum and Maximum or the assignment throws.
    ''' </summary>
    Private Sub PictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        NumericUpDown1.Value = sender.Left
        NumericUpDown2.Value = sender.Top
        NumericUpDown3.Value = sender.Width
        NumericUpDown4.Value = sender.Height
        ' The grab point is kept in the box's own coordinates so PictureBox_MouseMove can keep
        ' that same point under the cursor.
        x1 = e.X
        y1 = e.Y
        ' Tag is 1-based and Items is 0-based: a box placed by the 12th line selects Items(11),
        ' scrolls it into view and copies its text to TextBox1.
        ListView1.Items.Item(sender.Tag - 1).Selected = True
        ListView1.Items.Item(sender.Tag - 1).Focused = True
        ListView1.EnsureVisible(sender.Tag - 1)
        TextBox1.Text = ListView1.Items(sender.Tag - 1).Text
    End Sub

    ''' <summary>
    ''' Moves the box so the grabbed point stays under the cursor, then writes the new bounds into
    ''' its row. e.X is relative to the box, so with Left 100, grab x1 10 and the cursor now at e.X
    ''' 15 the new Left is 100 + 15 - 10 = 105.
    ''' </summary>
    Private Sub PictureBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        sender.Left = (sender.Left + e.X) - x1
        sender.Top = (sender.Top + e.Y) - y1
        ' The spin boxes are refreshed before the row is rebuilt because the new row text takes
        ' its position and size from them.
        NumericUpDown1.Value = sender.Left
        NumericUpDown2.Value = sender.Top
        NumericUpDown3.Value = sender.Width
        NumericUpDown4.Value = sender.Height
        Dim Fields() As String
        ' The rebuilt row keeps fields 0 to 4 and 9 to 13 as read and replaces 5 to 8 with the
        ' spin box values, so the row must have at least 14 comma fields or this throws, and the
        ' rewritten row has exactly 14.
        Fields = Split(ListView1.Items(sender.Tag - 1).Text, ",")
        ListView1.Items(sender.Tag - 1).Text = Fields(0) & "," & Fields(1) & "," & Fields(2) & "," & Fields(3) & "," & Fields(4) & "," & NumericUpDown1.Value & "," & NumericUpDown2.Value & "," & NumericUpDown3.Value & "," & NumericUpDown4.Value & "," & Fields(9) & "," & Fields(10) & "," & Fields(11) & "," & Fields(12) & "," & Fields(13)
        TextBox1.Text = ListView1.Items(sender.Tag - 1).Text
    End Sub

    ''' <summary>
    ''' Each box's MouseDown shows the layout name in Label5 and the sprite name in Label6, then
    ''' starts the drag; only the left button starts one.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_EMERGENCY_BTN"
            Label6.Text = "MAIN_SCREEN_HOME"
            PictureBox_MouseDown(PictureBox3, e)
        End If
    End Sub
    ''' <summary>
    ''' Moves only while the left button is held; a move that reports the grab point itself is
    ''' skipped, since it would leave the box where it is and rewrite the row unchanged.
    ''' </summary>
    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox3, e)
        End If
    End Sub
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_PLAN_BTN"
            Label6.Text = "MAIN_SCREEN_MENU"
            PictureBox_MouseDown(PictureBox4, e)
        End If

    End Sub
    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox4, e)
        End If
    End Sub
    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_STATUSBAR"
            Label6.Text = "SCREEN_MAP_TITLE"
            PictureBox_MouseDown(PictureBox5, e)
        End If
    End Sub
    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox5, e)
        End If
    End Sub

    Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_SPEAKER"
            Label6.Text = "MAIN_SCREEN_MUTE"
            PictureBox_MouseDown(PictureBox6, e)
        End If
    End Sub
    Private Sub PictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox6, e)
        End If
    End Sub
    Private Sub PictureBox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_SATELLITE_BTN"
            Label6.Text = "GPS_Green"
            PictureBox_MouseDown(PictureBox7, e)
        End If
    End Sub
    Private Sub PictureBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox7, e)
        End If
    End Sub
    Private Sub PictureBox8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_POWERSTATE_BTN"
            Label6.Text = "MAINSCREEN_BATTERY_BTN_01"
            PictureBox_MouseDown(PictureBox8, e)
        End If
    End Sub
    Private Sub PictureBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox8, e)
        End If
    End Sub

    Private Sub PictureBox11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_POWER_SAT_DATA"
            Label6.Text = "MAIN_SCREEN_DATA_LEFT"
            PictureBox_MouseDown(PictureBox11, e)
        End If
    End Sub
    Private Sub PictureBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox11, e)
        End If
    End Sub
    ''' <summary>
    ''' For the zoom backgrounds the icon overlay is recentred after each press and each move, so it
    ''' follows the background across the panel.
    ''' </summary>
    Private Sub PictureBox12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_ZOOM_IN"
            Label6.Text = "Zoom_Plus"
            PictureBox_MouseDown(PictureBox12, e)
            PictureBox9.Left = CInt(PictureBox12.Left + ((PictureBox12.Width / 2) - (PictureBox9.Width / 2)))
            PictureBox9.Top = CInt(PictureBox12.Top + ((PictureBox12.Height / 2) - (PictureBox9.Height / 2)))
        End If
    End Sub
    Private Sub PictureBox12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox12, e)
            PictureBox9.Left = CInt(PictureBox12.Left + ((PictureBox12.Width / 2) - (PictureBox9.Width / 2)))
            PictureBox9.Top = CInt(PictureBox12.Top + ((PictureBox12.Height / 2) - (PictureBox9.Height / 2)))
        End If
    End Sub

    Private Sub PictureBox13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_ZOOM_OUT"
            Label6.Text = "Zoom_Minus"
            PictureBox_MouseDown(PictureBox13, e)
            PictureBox10.Left = CInt(PictureBox13.Left + ((PictureBox13.Width / 2) - (PictureBox10.Width / 2)))
            PictureBox10.Top = CInt(PictureBox13.Top + ((PictureBox13.Height / 2) - (PictureBox10.Height / 2)))
        End If
    End Sub
    Private Sub PictureBox13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox13, e)
            PictureBox10.Left = CInt(PictureBox13.Left + ((PictureBox13.Width / 2) - (PictureBox10.Width / 2)))
            PictureBox10.Top = CInt(PictureBox13.Top + ((PictureBox13.Height / 2) - (PictureBox10.Height / 2)))

        End If
    End Sub

    ''' <summary>
    ''' Label7 is recentred on this box after each press and move, using the same centring
    ''' arithmetic as the end of Form1_Load.
    ''' </summary>
    Private Sub PictureBox14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_COMPASS_BTN"
            Label6.Text = "MAIN_SCREEN_DATA_RIGHT"
            PictureBox_MouseDown(PictureBox14, e)
            Label7.Left = CInt(PictureBox14.Left + ((PictureBox14.Width / 2) - (Label7.Width / 2)))
            Label7.Top = CInt(PictureBox14.Top + ((PictureBox14.Height / 2) - (Label7.Height / 2)))
        End If
    End Sub

    Private Sub PictureBox14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox14, e)
            Label7.Left = CInt(PictureBox14.Left + ((PictureBox14.Width / 2) - (Label7.Width / 2)))
            Label7.Top = CInt(PictureBox14.Top + ((PictureBox14.Height / 2) - (Label7.Height / 2)))

        End If
    End Sub

    Private Sub PictureBox15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_TMC_BTN"
            Label6.Text = "MAINSCREEN_TMC_BTN_03"
            PictureBox_MouseDown(PictureBox15, e)
        End If
    End Sub
    Private Sub PictureBox15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox15, e)
        End If
    End Sub

    Private Sub PictureBox16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_SMS_BTN"
            Label6.Text = "MAINSCREEN_SMS_BTN_01"
            PictureBox_MouseDown(PictureBox16, e)
        End If
    End Sub
    Private Sub PictureBox16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox16, e)
        End If
    End Sub
    ''' <summary>
    ''' Boxes in the horizontal set show the same names as their vertical counterparts; only their
    ''' Tag, and so the row they rewrite, differs.
    ''' </summary>
    Private Sub PictureBox30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox30.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_EMERGENCY_BTN"
            Label6.Text = "MAIN_SCREEN_HOME"
            PictureBox_MouseDown(PictureBox30, e)
        End If

    End Sub
    Private Sub PictureBox30_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox30.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox30, e)
        End If
    End Sub
    Private Sub PictureBox29_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox29.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_PLAN_BTN"
            Label6.Text = "MAIN_SCREEN_MENU"
            PictureBox_MouseDown(PictureBox29, e)
        End If

    End Sub
    Private Sub PictureBox29_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox29.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox29, e)
        End If
    End Sub
    Private Sub PictureBox28_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_STATUSBAR"
            Label6.Text = "SCREEN_MAP_TITLE"
            PictureBox_MouseDown(PictureBox28, e)
        End If
    End Sub
    Private Sub PictureBox28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox28, e)
        End If
    End Sub
    Private Sub PictureBox27_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_SPEAKER"
            Label6.Text = "MAIN_SCREEN_MUTE"
            PictureBox_MouseDown(PictureBox27, e)
        End If

    End Sub
    Private Sub PictureBox27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox27, e)
        End If
    End Sub
    Private Sub PictureBox26_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_SATELLITE_BTN"
            Label6.Text = "GPS_Green"
            PictureBox_MouseDown(PictureBox26, e)
        End If
    End Sub
    Private Sub PictureBox26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox26, e)
        End If
    End Sub
    Private Sub PictureBox25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_POWERSTATE_BTN"
            Label6.Text = "MAINSCREEN_BATTERY_BTN_01"
            PictureBox_MouseDown(PictureBox25, e)
        End If
    End Sub
    Private Sub PictureBox25_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox25, e)
        End If
    End Sub
    Private Sub PictureBox24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_POWER_SAT_DATA"
            Label6.Text = "MAIN_SCREEN_DATA_LEFT"
            PictureBox_MouseDown(PictureBox24, e)
        End If
    End Sub
    Private Sub PictureBox24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox24, e)
        End If
    End Sub
    ''' <summary>
    ''' The horizontal zoom-in background carries PictureBox18 with it, as PictureBox12 carries
    ''' PictureBox9.
    ''' </summary>
    Private Sub PictureBox23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_ZOOM_IN"
            Label6.Text = "Zoom_Plus"
            PictureBox_MouseDown(PictureBox23, e)
            PictureBox18.Left = CInt(PictureBox23.Left + ((PictureBox23.Width / 2) - (PictureBox18.Width / 2)))
            PictureBox18.Top = CInt(PictureBox23.Top + ((PictureBox23.Height / 2) - (PictureBox18.Height / 2)))

        End If
    End Sub
    Private Sub PictureBox23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox23, e)
            PictureBox18.Left = CInt(PictureBox23.Left + ((PictureBox23.Width / 2) - (PictureBox18.Width / 2)))
            PictureBox18.Top = CInt(PictureBox23.Top + ((PictureBox23.Height / 2) - (PictureBox18.Height / 2)))
        End If
    End Sub
    Private Sub PictureBox22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_ZOOM_OUT"
            Label6.Text = "Zoom_Minus"
            PictureBox_MouseDown(PictureBox22, e)
            PictureBox17.Left = CInt(PictureBox22.Left + ((PictureBox22.Width / 2) - (PictureBox17.Width / 2)))
            PictureBox17.Top = CInt(PictureBox22.Top + ((PictureBox22.Height / 2) - (PictureBox17.Height / 2)))
        End If
    End Sub
    Private Sub PictureBox22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox22, e)
            PictureBox17.Left = CInt(PictureBox22.Left + ((PictureBox22.Width / 2) - (PictureBox17.Width / 2)))
            PictureBox17.Top = CInt(PictureBox22.Top + ((PictureBox22.Height / 2) - (PictureBox17.Height / 2)))
        End If
    End Sub
    ''' <summary>
    ''' Label8 follows this horizontal-set box the way Label7 follows PictureBox14.
    ''' </summary>
    Private Sub PictureBox21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_COMPASS_BTN"
            Label6.Text = "MAIN_SCREEN_DATA_RIGHT"
            PictureBox_MouseDown(PictureBox21, e)
            Label8.Left = CInt(PictureBox21.Left + ((PictureBox21.Width / 2) - (Label8.Width / 2)))
            Label8.Top = CInt(PictureBox21.Top + ((PictureBox21.Height / 2) - (Label8.Height / 2)))
        End If
    End Sub

    Private Sub PictureBox21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox21, e)
            Label8.Left = CInt(PictureBox21.Left + ((PictureBox21.Width / 2) - (Label8.Width / 2)))
            Label8.Top = CInt(PictureBox21.Top + ((PictureBox21.Height / 2) - (Label8.Height / 2)))
        End If
    End Sub

    Private Sub PictureBox20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_TMC_BTN"
            Label6.Text = "MAINSCREEN_TMC_BTN_03"
            PictureBox_MouseDown(PictureBox20, e)
        End If
    End Sub
    Private Sub PictureBox20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox20, e)
        End If
    End Sub
    Private Sub PictureBox19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label5.Text = "MAINSCREEN_SMS_BTN"
            Label6.Text = "MAINSCREEN_SMS_BTN_01"
            PictureBox_MouseDown(PictureBox19, e)
        End If
    End Sub
    Private Sub PictureBox19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            PictureBox_MouseMove(PictureBox19, e)
        End If

    End Sub

    ''' <summary>
    ''' Clicking a panel raises it above its siblings, so where the two panels overlap the clicked
    ''' one is drawn in front.
    ''' </summary>
    Private Sub Panel1_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel1.MouseClick
        Panel1.BringToFront()
    End Sub
    Private Sub Panel2_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseClick
        Panel2.BringToFront()
    End Sub
    ''' <summary>
    ''' Panel drags use the same x1 and y1 as the boxes, so a press on a panel overwrites the offset
    ''' left by any earlier box press.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            x1 = e.X
            y1 = e.Y
        End If
    End Sub
    ''' <summary>
    ''' Same offset arithmetic as PictureBox_MouseMove, but nothing is written to the list, so
    ''' moving a panel never changes the saved file.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            Panel1.Left = (Panel1.Left + e.X) - x1
            Panel1.Top = (Panel1.Top + e.Y) - y1

        End If
    End Sub
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            x1 = e.X
            y1 = e.Y
        End If
    End Sub
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left And (x1 <> e.X Or y1 <> e.Y) Then
            Panel2.Left = (Panel2.Left + e.X) - x1
            Panel2.Top = (Panel2.Top + e.Y) - y1

        End If
    End Sub
    ''' <summary>
    ''' Sets both panels to the smaller size, Panel2 with width and height swapped relative to
    ''' Panel1. Checked is not read, so this runs when the button becomes checked and also when it
    ''' becomes unchecked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Panel1.Width = 242
        Panel1.Height = 322
        Panel2.Width = 322
        Panel2.Height = 242
    End Sub
    ''' <summary>
    ''' Larger counterpart of the sizes above: Panel1 482 by 642 and Panel2 642 by 482, again run
    ''' whether the button is being checked or unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Panel1.Width = 482
        Panel1.Height = 642
        Panel2.Width = 642
        Panel2.Height = 482
    End Sub
End Class
