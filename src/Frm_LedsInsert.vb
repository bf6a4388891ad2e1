' Lets the user style four label captions (font, text colour, background), save that style to a
' text file and load it back, and print a number of copies of a square label showing the four
' captions. The load handler fills the captions from IndataConfig in the active language and
' applies a default look. The Font, Back Color and Default buttons restyle all four labels the
' same way. Save writes LED1's font and colours plus the four texts; Load reads them back in the
' same order. Printing lays copies out in a grid and starts each new page itself from Drawing_Tu.
Imports HGM6500.Initial_Value
Imports HGM6500.Define

Public Class Frm_LedsInsert
    ''' <summary>
    ''' Header string written as the first value of every saved file; Load_Command_Click rejects any
    ''' file whose first value differs from it.
    ''' </summary>
    Public ConfigFile_Leds_flag As String = "[Leds Insert]"
    Private LED_Font As New Font("Aria", 12, FontStyle.Bold)
    Private LED_B_Color As Brush = Brushes.White
    Private LED_F_Color As Brush = Brushes.Black
    Private im As Image
    Private myBrush As TextureBrush
    ''' <summary>
    ''' The chosen colour goes to all four labels, so they always share LED1's background, which is
    ''' the colour Save and printing read.
    ''' </summary>
    Private Sub BackColor_Command_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackColor_Command.Click
        On Error GoTo 500
        ColorDialog1.Color = LED1.BackColor
        ColorDialog1.ShowDialog()
        LED1.BackColor = ColorDialog1.Color
        LED2.BackColor = ColorDialog1.Color
        LED3.BackColor = ColorDialog1.Color
        LED4.BackColor = ColorDialog1.Color
500:
    End Sub
    ''' <summary>
    ''' Restores the same Arial 10 bold, white-on-black look that TextInsert_Load applies at
    ''' start-up.
    ''' </summary>
    Private Sub Default_Command_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Default_Command.Click
        Dim Label_High As Object
        Dim Label_High2 As Object
        Dim Label_High3 As Object
        Dim Label_High4 As Object
        LED1.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED1.BackColor = Color.Black
        LED1.ForeColor = Color.White
        LED2.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED2.BackColor = Color.Black
        LED2.ForeColor = Color.White
        LED3.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED3.BackColor = Color.Black
        LED3.ForeColor = Color.White
        LED4.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED4.BackColor = Color.Black
        LED4.ForeColor = Color.White
        Label_High = LED1.Height
        Label_High2 = LED1.Height
        Label_High3 = LED1.Height
        Label_High4 = LED1.Height
        ' Label height is 20 pixels per point, so a 10 pt font gives a height of 200; the Top
        ' shift then moves the label by half the height change (old 240 to 200 moves it down 20)
        ' so its vertical centre stays put.
        LED1.Height = LED1.Font.SizeInPoints * 20
        LED2.Height = LED2.Font.SizeInPoints * 20
        LED3.Height = LED3.Font.SizeInPoints * 20
        LED4.Height = LED4.Font.SizeInPoints * 20
        LED1.Top = LED1.Top + (Label_High - LED1.Height) / 2
        LED2.Top = LED2.Top + (Label_High - LED2.Height) / 2
        LED3.Top = LED3.Top + (Label_High - LED3.Height) / 2
        LED4.Top = LED4.Top + (Label_High - LED4.Height) / 2
    End Sub
    ''' <summary>
    ''' Applies the dialog's font and colour to all four labels and then resizes them to 20 pixels
    ''' per point. Any error jumps to 500 and leaves the labels as they were at that point.
    ''' </summary>
    Private Sub Font_Command_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Font_Command.Click
        Dim Label_High As Object
        Dim Label_High2 As Object
        Dim Label_High3 As Object
        Dim Label_High4 As Object
        On Error GoTo 500
        FontDialog1.Color = LED1.ForeColor
        FontDialog1.Font = LED1.Font
        FontDialog1.ShowDialog()
        LED1.Font = FontDialog1.Font
        LED2.Font = FontDialog1.Font
        LED3.Font = FontDialog1.Font
        LED4.Font = FontDialog1.Font
        LED1.ForeColor = FontDialog1.Color
        LED2.ForeColor = FontDialog1.Color
        LED3.ForeColor = FontDialog1.Color
        LED4.ForeColor = FontDialog1.Color
        Label_High = LED1.Height
        Label_High2 = LED1.Height
        Label_High3 = LED1.Height
        Label_High4 = LED1.Height
        LED1.Height = LED1.Font.SizeInPoints * 20
        LED2.Height = LED2.Font.SizeInPoints * 20
        LED3.Height = LED3.Font.SizeInPoints * 20
        LED4.Height = LED4.Font.SizeInPoints * 20
        LED1.Top = LED1.Top + (Label_High - LED1.Height) / 2
        LED2.Top = LED2.Top + (Label_High2 - LED2.Height) / 2
        LED3.Top = LED3.Top + (Label_High3 - LED3.Height) / 2
        LED4.Top = LED4.Top + (Label_High4 - LED4.Height) / 2
500:
    End Sub

    Private Sub Frm_LedsInsert_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing is never cancelled here.
        e.Cancel = False
    End Sub

    Private Sub TextInsert_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Label_High As Object
        Dim Label_High2 As Object
        Dim Label_High3 As Object
        Dim Label_High4 As Object
        Me.Refresh()
        FileLoad_Text.Text = "None"
        ' FormsChinese runs before the third tab is removed, so it still finds and names that tab;
        ' after this step only two tabs remain.
        FormsChinese()
        If SSTab1.TabPages.Count = 3 Then
            SSTab1.TabPages.RemoveAt(2)
        End If
        ' Each caption is chosen by language from OutItem or OutItem_E, indexed by a value from
        ' IndataConfig entries 165 to 168 after a one-bit left shift and a one-bit right shift.
        If LanguageSoft = Language.China Then
            LED1.Text = OutItem(IndataConfig(165) << 1 >> 1)
            LED2.Text = OutItem(IndataConfig(166) << 1 >> 1)
            LED3.Text = OutItem(IndataConfig(167) << 1 >> 1)
            LED4.Text = OutItem(IndataConfig(168) << 1 >> 1)
        Else
            LED1.Text = OutItem_E(IndataConfig(165) << 1 >> 1)
            LED2.Text = OutItem_E(IndataConfig(166) << 1 >> 1)
            LED3.Text = OutItem_E(IndataConfig(167) << 1 >> 1)
            LED4.Text = OutItem_E(IndataConfig(168) << 1 >> 1)
        End If
        ' Same default look as Default_Command_Click, followed by the same height and centring
        ' step.
        LED1.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED1.BackColor = Color.Black
        LED1.ForeColor = Color.White
        LED2.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED2.BackColor = Color.Black
        LED2.ForeColor = Color.White
        LED3.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED3.BackColor = Color.Black
        LED3.ForeColor = Color.White
        LED4.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LED4.BackColor = Color.Black
        LED4.ForeColor = Color.White
        Label_High = LED1.Height
        Label_High2 = LED1.Height
        Label_High3 = LED1.Height
        Label_High4 = LED1.Height
        LED1.Height = LED1.Font.SizeInPoints * 20
        LED2.Height = LED2.Font.SizeInPoints * 20
        LED3.Height = LED3.Font.SizeInPoints * 20
        LED4.Height = LED4.Font.SizeInPoints * 20
        LED1.Top = LED1.Top + (Label_High - LED1.Height) / 2
        LED2.Top = LED2.Top + (Label_High2 - LED2.Height) / 2
        LED3.Top = LED3.Top + (Label_High3 - LED3.Height) / 2
        LED4.Top = LED4.Top + (Label_High4 - LED4.Height) / 2
    End Sub
    Private Sub Load_Command_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load_Command.Click
        Dim ConfigFile_name As String
        Dim fhd As Byte
        Dim OutMessage7 As String
        Dim OutMessage4(5) As String
        Dim F_color_Cache As Color
        Dim B_color_Cache As Color
        OutMessage7 = ""
        ' The colour caches start from the current label colours and are filled from the file only
        ' after the header check passes.
        F_color_Cache = LED1.ForeColor
        B_color_Cache = LED1.BackColor
        ' Any error from here on, including bad number formats in the file, jumps to 500, which
        ' closes the file and shows an error message box.
        On Error GoTo 500
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Config Files (*.ert)|*.ert"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ConfigFile_name = OpenFileDialog1.FileName
            FileLoad_Text.Text = ConfigFile_name
            FileLoad_Text.AutoSize = True
            fhd = FreeFile()
            FileOpen(fhd, ConfigFile_name, OpenMode.Input)
            Input(fhd, OutMessage7)
            ' A wrong header goes straight to the error path before anything is read into the
            ' labels.
            If OutMessage7 <> ConfigFile_Leds_flag Then
                GoTo 500
            End If
            ' Values come back in the order Save_Command_Click writes them: font name, size,
            ' style, unit, character set, vertical flag.
            Input(fhd, OutMessage4(0))
            Input(fhd, OutMessage4(1))
            Input(fhd, OutMessage4(2))
            Input(fhd, OutMessage4(3))
            Input(fhd, OutMessage4(4))
            Input(fhd, OutMessage4(5))
            Input(fhd, OutMessage7)
            ' The ARGB integer was saved as text and is converted back when passed to
            ' Color.FromArgb.
            F_color_Cache = Color.FromArgb(OutMessage7)
            Input(fhd, OutMessage7)
            B_color_Cache = Color.FromArgb(OutMessage7)
            ' Texts are read straight into the labels, so they change as each value is read,
            ' whereas font and colours change only after the file is closed and every value has
            ' been parsed.
            Input(fhd, LED1.Text)
            Input(fhd, LED2.Text)
            Input(fhd, LED3.Text)
            Input(fhd, LED4.Text)
            FileClose(fhd)
            ' Write stores a Boolean as #TRUE# or #FALSE#, so comparing the sixth value with
            ' "#TRUE#" rebuilds the vertical-font flag; style, unit and character set come back as
            ' numbers.
            LED1.Font = New Font(OutMessage4(0), OutMessage4(1), CInt(OutMessage4(2)), _
                                 CInt(OutMessage4(3)), CByte(OutMessage4(4)), (OutMessage4(5) = "#TRUE#"))
            LED2.Font = New Font(OutMessage4(0), OutMessage4(1), CInt(OutMessage4(2)), _
                                 CInt(OutMessage4(3)), CByte(OutMessage4(4)), (OutMessage4(5) = "#TRUE#"))
            LED3.Font = New Font(OutMessage4(0), OutMessage4(1), CInt(OutMessage4(2)), _
                                 CInt(OutMessage4(3)), CByte(OutMessage4(4)), (OutMessage4(5) = "#TRUE#"))
            LED4.Font = New Font(OutMessage4(0), OutMessage4(1), CInt(OutMessage4(2)), _
                                 CInt(OutMessage4(3)), CByte(OutMessage4(4)), (OutMessage4(5) = "#TRUE#"))
            LED1.ForeColor = F_color_Cache
            LED2.ForeColor = F_color_Cache
            LED3.ForeColor = F_color_Cache
            LED4.ForeColor = F_color_Cache
            LED1.BackColor = B_color_Cache
            LED2.BackColor = B_color_Cache
            LED3.BackColor = B_color_Cache
            LED4.BackColor = B_color_Cache
        End If
        FileClose(fhd)
        Exit Sub
500:
        FileClose(fhd)
        MsgBox("读取文件出错！", MsgBoxStyle.Exclamation, "错误")
    End Sub
    ''' <summary>
    ''' Opens file number 1 on the chosen path and shows the image. Both the normal path and the
    ''' error path pass through 500, so file 1 is closed either way.
    ''' </summary>
    Private Sub PictureInsert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureInsert.Click
        On Error GoTo 500
        OpenFileDialog1.Filter = "Bitmap Files (*.bmp)|*.bmp|JPEG Files (*.jpg)|*.jpg|All Files (*.*)|*.*"
        OpenFileDialog1.ShowReadOnly = False
        OpenFileDialog1.ShowDialog()
        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Random)
        PictureInsert.Image = Image.FromFile(OpenFileDialog1.FileName)
500:
        FileClose(1)
    End Sub
    Private Sub Exit_Command_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Exit_Command.Click
        Me.Close()
    End Sub
#Region "中英文语言设置"
    ''' <summary>
    ''' Sets every caption on the form in Chinese or English depending on LanguageSoft; the third
    ''' tab is renamed only if it still exists.
    ''' </summary>
    Sub FormsChinese()
        If LanguageSoft = Language.China Then
            Text = "插入标签编辑器"
            SSTab1.TabPages(0).Text = " 标签管理 "
            SSTab1.TabPages(1).Text = " LED标签 "
            If SSTab1.TabPages.Count = 3 Then
                SSTab1.TabPages(2).Text = " 徽标标签 "
            End If
            FileLoad_Text.Text = "无"
            Label3.Text = "加载文件"
            Load_Command.Text = "载入标签"
            Save_Command.Text = "保存标签"
            Print_Command.Text = " 打印标签"
            Exit_Command.Text = "退出"
            Font_Command.Text = "字体"
            BackColor_Command.Text = "背景颜色"
            Label4.Text = "打印份数"
            Default_Command.Text = "默认字体和颜色"
            Label5.Text = "打印份数"
            Label6.Text = "单击上面图像打开你需要的徽标图形文件，" & vbCrLf & _
                          "建议使用320*38像素的HGM6310/20徽标图像，" & vbCrLf & _
                           "否则将自动调整图像大小，以适合徽标的空间。"
        Else
            Text = "Leds Insert"
            SSTab1.TabPages(0).Text = " Insert Manager "
            SSTab1.TabPages(1).Text = " Text Insert "
            If SSTab1.TabPages.Count = 3 Then
                SSTab1.TabPages(2).Text = "  Logo Insert"
            End If
            FileLoad_Text.Text = "None"
            Label3.Text = "File loaded:"
            Load_Command.Text = "Load Insert"
            Save_Command.Text = "Save Insert"
            Print_Command.Text = " Print Insert"
            Exit_Command.Text = "Exit Program"
            Font_Command.Text = "Font"
            BackColor_Command.Text = "Back Color"
            Label4.Text = "print the number"
            Default_Command.Text = "Default        font and colours"
            Label5.Text = "print the number"
            Label6.Text = "     Click the image above to select your required logo file.      Suggested size of image for HGM6310/6320 logo inserts is 320 pixels by 38 pixels,although the image will be resized if  necessary to fit this space."
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Margins are in hundredths of an inch, so 150 and 100 mean 1.5 and 1 inch. They act only as
    ''' starting values, since OK in page setup replaces the whole page settings, and printing
    ''' happens only if both the setup and preview dialogs return OK.
    ''' </summary>
    Private Sub Print_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_Command.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PageSetupDialog1.Document = PrintDocument1
        PrintDocument1.DefaultPageSettings.Margins.Left = 150
        PrintDocument1.DefaultPageSettings.Margins.Right = 150
        PrintDocument1.DefaultPageSettings.Margins.Top = 100
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 100
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then     ' 页面设置
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            If PrintPreviewDialog1.ShowDialog() = DialogResult.OK Then  ' 预览
                PrintDocument1.Print()  ' 打印
            End If
        End If
    End Sub
    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' MILLIMETRE
        Drawing_Tu(e)
    End Sub
    ''' <summary>
    ''' Draws every requested copy in millimetres. Each label is a 54.8 mm black square holding four
    ''' 37 by 10 mm bars, 13 mm apart, filled with LED1's background and captioned with the four
    ''' texts in LED1's font and colour. Copies fill a grid row by row with a 0.2 mm gap, and new
    ''' pages are opened through the print controller rather than by returning to PrintPage.
    ''' </summary>
    Private Sub Drawing_Tu(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim PrintUnit As GraphicsUnit = GraphicsUnit.Millimeter
        Dim h As Graphics = e.Graphics
        Dim Left_Set As Single = 0         '标签到页面左边距
        Dim Top_Set As Single = 0          '第一个标签到页面顶部的距离
        Dim LED_hg1 As Single = 54.8       '标签的宽
        Dim LED_hg As Single = 54.8        '标签的高
        Dim Left_Set2 As Single = 1      'LED1到标签左边的距离
        Dim Top_Set1 As Single = 4.8       'LED1到上边的距离
        Dim Top_Set2 As Single = 17.8      'LED2到上边的距离
        Dim Top_Set3 As Single = 30.8      'LED3到上边的距离
        Dim Top_Set4 As Single = 43.8      'LED4到上边的距离
        Dim LED_wight1 As Single = 37     '定标签内小LED横向长
        Dim LED_wight As Single = 10       '定标签内小LED的最大宽
        h.PageUnit = PrintUnit
        ' Dividing hundredths of an inch by 3.937 gives millimetres, because one millimetre is
        ' 3.937 hundredths of an inch: a 150 margin becomes about 38.1 mm.
        Dim Left_Set_make As Single = PrintDocument1.DefaultPageSettings.Margins.Left / 3.937
        Dim Top_Set_make As Single = PrintDocument1.DefaultPageSettings.Margins.Top / 3.937
        Dim Printer_Width, Printer_Height As Single
        ' In landscape the paper's height and width swap roles. Portrait A4 (827 by 1169) with
        ' 150/100 margins gives about 133.9 by 246.1 mm of printable area.
        If PrintDocument1.DefaultPageSettings.Landscape = False Then ' 纵向
            Printer_Width = (PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Left - PrintDocument1.DefaultPageSettings.Margins.Right) / 3.937
            Printer_Height = (PrintDocument1.DefaultPageSettings.PaperSize.Height - PrintDocument1.DefaultPageSettings.Margins.Top - PrintDocument1.DefaultPageSettings.Margins.Bottom) / 3.937
        Else ' 横向
            Printer_Width = (PrintDocument1.DefaultPageSettings.PaperSize.Height - PrintDocument1.DefaultPageSettings.Margins.Left - PrintDocument1.DefaultPageSettings.Margins.Right) / 3.937
            Printer_Height = (PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Top - PrintDocument1.DefaultPageSettings.Margins.Bottom) / 3.937
        End If
        Dim x5 As Single
        Dim y5 As Single
        Dim LED_High As Single
        Dim x_p, y_p As Byte
        Dim Text_Left, Text_Top As Single  '本标签首行与上边沿的间距
        Dim Add_end_number_I2 As UShort
        Dim Add_end_number_K As Byte
        Dim Add_end_number_K2 As Byte
        ' The fields are replaced with brushes built from LED1, so the print always matches LED1's
        ' current look; the brushes are disposed after the loop.
        LED_Font = LED1.Font
        LED_B_Color = New SolidBrush(LED1.BackColor)
        LED_F_Color = New SolidBrush(LED1.ForeColor)
        ' Integer division counts the labels that fit across and down, each 55.0 mm with its gap;
        ' the A4 example gives 134 \ 55 = 2 across and 246 \ 55 = 4 down, so 8 per page.
        x_p = Int(Printer_Width \ (LED_hg1 + 0.2))   '横向标签数
        y_p = Int(Printer_Height \ (LED_hg + 0.2))  '纵向标签数
        Add_end_number_K2 = 0           '本页面已用标签的整页数
        ' The document name is set to the page count, the copies divided by labels per page and
        ' rounded up: 10 copies at 8 per page gives 1 + 1 = 2.
        PrintDocument1.DocumentName = NumericUpDown1.Value \ (y_p * x_p) + IIf(NumericUpDown1.Value Mod (y_p * x_p) > 0, 1, 0)
        For Add_end_number_I2 = 0 To NumericUpDown1.Value - 1
            ' Once the copy index reaches a full page (8, 16, ... in the example), the current
            ' page is ended and a new one started. The new Graphics must get millimetre units
            ' again before anything is drawn on it.
            If Add_end_number_I2 >= y_p * x_p * (Add_end_number_K2 + 1) Then
                '结合本页显示的已用标签数
                PrintDocument1.PrintController.OnEndPage(PrintDocument1, e)
                h = PrintDocument1.PrintController.OnStartPage(PrintDocument1, e)
                h.PageUnit = PrintUnit
                Add_end_number_K2 += 1    '本页打印整页标签递增一页
                PrintDocument1.DocumentName = NumericUpDown1.Value \ (y_p * x_p) + IIf(NumericUpDown1.Value Mod (y_p * x_p) > 0, 1, 0)
            End If
            ' Position within the current page; for example, with 2 across, index 5 on the first
            ' page is column 1, row 2, giving x5 = margin + 55.0 and y5 = margin + 110.0.
            Add_end_number_K = Add_end_number_I2 - y_p * x_p * Add_end_number_K2    '所在位置
            x5 = Left_Set_make + (Add_end_number_K Mod x_p) * (LED_hg1 + 0.2)
            y5 = Top_Set_make + Int(Add_end_number_K \ x_p) * (LED_hg + 0.2)
            h.FillRectangle(Brushes.Black, Left_Set + x5, Top_Set + y5, LED_hg1, LED_hg)
            h.FillRectangle(LED_B_Color, Left_Set2 + x5, Top_Set1 + y5, LED_wight1, LED_wight)
            h.FillRectangle(LED_B_Color, Left_Set2 + x5, Top_Set2 + y5, LED_wight1, LED_wight)
            h.FillRectangle(LED_B_Color, Left_Set2 + x5, Top_Set3 + y5, LED_wight1, LED_wight)
            h.FillRectangle(LED_B_Color, Left_Set2 + x5, Top_Set4 + y5, LED_wight1, LED_wight)
            ' The font's point size becomes millimetres (1 inch = 72 points = 25.4 mm): 10 pt is
            ' about 3.53 mm, so Text_Top puts the text about 3.24 mm below each bar's top,
            ' centring it in the 10 mm bar.
            LED_High = (LED_Font.SizeInPoints / 72) * 25.4  '用1寸=25.4毫米
            Text_Left = Left_Set2 + x5
            Text_Top = (LED_wight - LED_High) / 2 + y5

            h.DrawString(LED1.Text, LED_Font, LED_F_Color, Text_Left, Top_Set1 + Text_Top)
            h.DrawString(LED2.Text, LED_Font, LED_F_Color, Text_Left, Top_Set2 + Text_Top)
            h.DrawString(LED3.Text, LED_Font, LED_F_Color, Text_Left, Top_Set3 + Text_Top)
            h.DrawString(LED4.Text, LED_Font, LED_F_Color, Text_Left, Top_Set4 + Text_Top)

        Next
        LED_B_Color.Dispose()
        LED_F_Color.Dispose()
    End Sub
    ''' <summary>
    ''' Writes the header, then LED1's font properties, fore and back colours as ARGB integers and
    ''' the four texts, in exactly the order Load_Command_Click reads them. Only LED1's font and
    ''' colours are saved, since the buttons keep all four labels alike.
    ''' </summary>
    Private Sub Save_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Command.Click
        Dim ConfigFile_name As String
        Dim OutMessage3 As Object
        Dim fhd As Byte
        OutMessage3 = ""
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Config Files (*.ert)|*.ert"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ConfigFile_name = SaveFileDialog1.FileName
            fhd = FreeFile()
            FileLoad_Text.Text = ConfigFile_name
            FileOpen(fhd, ConfigFile_name, OpenMode.Output, OpenAccess.Write)
            Write(fhd, ConfigFile_Leds_flag)
            Write(fhd, LED1.Font.Name)
            Write(fhd, LED1.Font.Size)
            Write(fhd, LED1.Font.Style)
            Write(fhd, LED1.Font.Unit)
            Write(fhd, LED1.Font.GdiCharSet)
            Write(fhd, LED1.Font.GdiVerticalFont)
            Write(fhd, LED1.ForeColor.ToArgb)
            Write(fhd, LED1.BackColor.ToArgb)
            Write(fhd, LED1.Text)
            Write(fhd, LED2.Text)
            Write(fhd, LED3.Text)
            Write(fhd, LED4.Text)
            FileClose(fhd)
        End If
    End Sub
End Class
