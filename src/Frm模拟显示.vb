''' <summary>
''' Emulates a device's monochrome LCD panel and front-panel controls on a form. A timer redraws the
''' 126x64 dot display from LCD_Buffer, using the glyph tables Hzk and Ezk, and refreshes the LED
''' pictures, labels and layout from ModConfig. Buttons only store command codes in
''' ComCmd.RemoteControl. Load creates the Graphics G and starts the timer, and FormClosed stops the
''' timer before disposing G. The LCDDisEnd flag keeps one redraw from starting while another is
''' still running.
''' </summary>
Public Class Frm模拟显示
    ''' <summary>
    ''' Drawing surface of the LCD control. It is created in Load and disposed in FormClosed, and
    ''' drawing on it is not kept when the control repaints, so each tick draws it again.
    ''' </summary>
    Public G As Graphics
    ''' <summary>
    ''' True when no redraw is in progress. LCD_Display clears it while drawing and sets it again at
    ''' L0.
    ''' </summary>
    Private LCDDisEnd As Boolean

    Private Sub LCD_Display()
        On Error GoTo L0
        ' DoEvents inside the loop can let another timer tick call this method again; the flag
        ' makes that nested call return at once.
        If LCDDisEnd = False Then Exit Sub

        ' On a data error both colours are dimmed, and the underline of the first text line is not
        ' drawn.
        If ComData_Err Then
            LcdBackColor.Color = Color.FromArgb(255, 70, 100, 70)
            LcdFontColor.Color = Color.FromArgb(255, 100, 100, 100)
        Else
            LcdBackColor.Color = Color.GreenYellow
            LcdFontColor.Color = Color.Black
        End If

        LCD.BackColor = LcdBackColor.Color
        LCDDisEnd = False
        ' Scale 1 in pixels, so the CharSize values computed below are pixel sizes.
        G.PageScale = 1
        G.PageUnit = GraphicsUnit.Pixel

        Dim CharBgrd As Rectangle
        Dim CharSize As Size
        Dim CharPos As Point
        Dim CharDispLeftUp As Point
        Dim CharIndex As Byte

        CharDispLeftUp = New Point(0, 0)
        ' Each dot is 3x3 pixels on the 384x192 box: 384\126=3 and 192\64=3. Rounded down, so that
        ' the 126x64 dots stay inside a larger box too.
        CharSize = New Size(LCD.Width \ 126, LCD.Height \ 64)

        For CharIndex = 0 To 83
            My.Application.DoEvents()
            Dim CharValue As UInt16

            ' A byte of 128 or more starts a two-byte code: (high-128)*256+next, so bytes 129 and
            ' 2 give 1*256+2 = 258.
            If LCD_Buffer(CharIndex) >= 128 Then
                CharValue = (CInt(LCD_Buffer(CharIndex)) - 128) * 256 + LCD_Buffer(CharIndex + 1)
                ' Each Hzk row has 24 column bytes. Bytes 0-11 draw dot rows 0-7, and bytes 12-23
                ' draw rows 8-15 starting again at the left edge. The 12-dot-wide glyph spans two
                ' cells.
                For i = 0 To 23
                    For j = 0 To 7
                        If i < 12 Then
                            CharPos = New Point(CharDispLeftUp.X + ((CharIndex Mod 21) * 6 + i) * CharSize.Width, CharDispLeftUp.Y + ((CharIndex \ 21) * 16 + j) * CharSize.Height)
                        Else
                            CharPos = New Point(CharDispLeftUp.X + ((CharIndex Mod 21) * 6 + i - 12) * CharSize.Width, CharDispLeftUp.Y + ((CharIndex \ 21) * 16 + j + 8) * CharSize.Height)
                        End If
                        CharBgrd = New Rectangle(CharPos, CharSize)
                        ' Bit j of the column byte is dot row j, and a set bit is drawn in the
                        ' font colour.
                        If Hzk(CharValue, i) >> (j And 7) And 1 Then
                            G.FillRectangle(LcdFontColor, CharBgrd)
                        Else
                            G.FillRectangle(LcdBackColor, CharBgrd)
                        End If

                        ' In the first text line, the last dot row of the lower half is forced to
                        ' the font colour, drawing a line under that text line.
                        If ComData_Err = False Then
                            If CharIndex < 21 And j = 7 And i >= 12 Then
                                G.FillRectangle(LcdFontColor, CharBgrd)
                            End If
                        End If
                    Next
                Next
                ' Skips the second code byte, whose cell the wide glyph already covered, so the
                ' loop continues at index+2.
                CharIndex += 1
            Else
                ' Single-byte code: 12 Ezk bytes give a 6x16 glyph in one cell. Bytes 0-5 are the
                ' upper half and bytes 6-11 the lower half.
                CharValue = LCD_Buffer(CharIndex)
                For i = 0 To 11
                    For j = 0 To 7
                        If i < 6 Then
                            CharPos = New Point(CharDispLeftUp.X + ((CharIndex Mod 21) * 6 + i) * CharSize.Width, CharDispLeftUp.Y + ((CharIndex \ 21) * 16 + j) * CharSize.Height)
                        Else
                            CharPos = New Point(CharDispLeftUp.X + ((CharIndex Mod 21) * 6 + i - 6) * CharSize.Width, CharDispLeftUp.Y + ((CharIndex \ 21) * 16 + j + 8) * CharSize.Height)
                        End If
                        CharBgrd = New Rectangle(CharPos, CharSize)
                        If Ezk(CharValue, i) >> (j And 7) And 1 Then
                            G.FillRectangle(LcdFontColor, CharBgrd)
                        Else
                            G.FillRectangle(LcdBackColor, CharBgrd)
                        End If

                        If ComData_Err = False Then
                            If CharIndex < 21 And j = 7 And i >= 6 Then
                                G.FillRectangle(LcdFontColor, CharBgrd)
                            End If
                        End If
                    Next
                Next
            End If
        Next
' Reached both at the normal end and on any error, so the flag is always set again; otherwise no
' later tick would redraw.
L0:
        LCDDisEnd = True
    End Sub

    Private Sub Frm模拟显示_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.RLCDDisPlay = False
        ' The timer is stopped before G is disposed, so no tick draws with a disposed Graphics.
        TmrDisplay.Enabled = False
        If G IsNot Nothing Then
            G.Dispose()
            G = Nothing
        End If
    End Sub

    Private Sub 模拟显示_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ComCmd.RLCDDisPlay = True

        ' Allows the first tick to draw.
        LCDDisEnd = True
        G = LCD.CreateGraphics()
        TmrDisplay.Enabled = True
        ComCmd.RModeConfig = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Each button handler only stores a code in ComCmd.RemoteControl. This form sends nothing
        ' itself.
        ComCmd.RemoteControl = 8
    End Sub

    Private Sub TmrDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDisplay.Tick
        LCD_Display()
        ' ModConfig(196) picks the panel in front and the button images. Values other than 0, 1 or
        ' 2 leave what an earlier tick set.
        If ModConfig(196) = 0 Then
            Panel8.BringToFront()
            PBoxTestLED.Visible = False
            Button10.BackgroundImage = My.Resources.None
            Button13.BackgroundImage = My.Resources.GENS
            Button14.BackgroundImage = My.Resources.LOAD
        ElseIf ModConfig(196) = 1 Then
            Panel7.BringToFront()
            PBoxTestLED.Visible = True
            Button10.BackgroundImage = My.Resources.HGM6520V10_Q
            Button13.BackgroundImage = My.Resources.GENS
            Button14.BackgroundImage = My.Resources.HGM6520_GENS
        ElseIf ModConfig(196) = 2 Then
            Panel7.BringToFront()
            PBoxTestLED.Visible = True
            Button10.BackgroundImage = My.Resources.HGM6520V10_Q
            Button13.BackgroundImage = My.Resources._6560_母排
            Button14.BackgroundImage = My.Resources.LOAD
        End If

        ' Each LED picture gets a fixed index into the LED state. 151 and 152 are each given to
        ' two boxes, so those pairs always show the same state.
        Common.LedDisplay(PBoxLED1, 145)
        Common.LedDisplay(PBoxLED2, 146)
        Common.LedDisplay(PBoxLED3, 147)
        Common.LedDisplay(PBoxLED4, 148)

        Common.LedDisplay(PBoxStopLED, 153)
        Common.LedDisplay(PBoxManuLED, 154)
        Common.LedDisplay(PBoxAutoLED, 156)
        Common.LedDisplay(PBoxTestLED, 155)
        Common.LedDisplay(PBoxAtsLED, 152)
        Common.LedDisplay(PBoxGensLED, 151)

        Common.LedDisplay(PictureBox4, 149)
        Common.LedDisplay(PictureBox2, 150)
        Common.LedDisplay(PictureBox3, 152)
        Common.LedDisplay(PictureBox1, 151)

        ' The shifted ModConfig values index the item-name table for the chosen language, Chinese
        ' or English.
        If LanguageSoft = Language.China Then
            LblLED1.Text = OutItem(ModConfig(165) << 1 >> 1)
            LblLED2.Text = OutItem(ModConfig(166) << 1 >> 1)
            LblLED3.Text = OutItem(ModConfig(167) << 1 >> 1)
            LblLED4.Text = OutItem(ModConfig(168) << 1 >> 1)
        Else
            LblLED1.Text = OutItem_E(ModConfig(165) << 1 >> 1)
            LblLED2.Text = OutItem_E(ModConfig(166) << 1 >> 1)
            LblLED3.Text = OutItem_E(ModConfig(167) << 1 >> 1)
            LblLED4.Text = OutItem_E(ModConfig(168) << 1 >> 1)
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ComCmd.RemoteControl = 2
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ComCmd.RemoteControl = 5
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ComCmd.RemoteControl = 3
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ComCmd.RemoteControl = 4
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ComCmd.RemoteControl = 1
    End Sub

    ''' <summary>
    ''' Button14 and Button6 share code 7, and Button7 and Button13 share code 6, so the
    ''' image-swapped buttons act like their plain counterparts.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click, Button6.Click
        ComCmd.RemoteControl = 7
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click, Button13.Click
        ComCmd.RemoteControl = 6
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComCmd.RemoteControl = 9
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComCmd.RemoteControl = 10
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ComCmd.RemoteControl = 11
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ComCmd.RemoteControl = 12
    End Sub
End Class
