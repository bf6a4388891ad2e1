''' <summary>
''' Edits four LED settings kept in the shared Define.IndataConfig words 165 to 168, one word per
''' LED, each packing a lit/unlit choice in bit 15 and a chosen output item in the lower bits.
''' Loading fills the combo boxes and then ReadValue decodes the words into them. WriteValue encodes
''' the selections back on closing, and whenever Enabled changes while Define.ReadWriteFlag is
''' False. When that flag is True, an Enabled change reloads the controls from the words instead.
''' </summary>
Public Class Frm_LEDS

    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_LEDS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' LoadData must run before ReadValue, because setting SelectedIndex on an empty combo box
    ''' fails.
    ''' </summary>
    Private Sub Frm_LEDS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        Call LoadData()
        ReadValue()
    End Sub

    Private Sub LoadData()
        Dim inum As Integer

        Dim PickItems() As String = New String(Initial_Value.OutItem.Length - 1) {}
        If Define.LanguageSoft = Define.Language.China Then
            For inum = 0 To Initial_Value.OutItem.Length - 1
                ' Each entry reads like "007  name", so the list position equals the index stored
                ' in the word's lower bits.
                PickItems(inum) = Format(inum, "000") & "  " & Initial_Value.OutItem(inum)
            Next inum
            ' Item order matters: index 0 means lit and index 1 means unlit, matching the bit-15
            ' value that ReadValue decodes and WriteValue tests.
            _Edit_LCD_ComboA_0.Items.Add("点亮")
            _Edit_LCD_ComboA_0.Items.Add("熄灭")
            _Edit_LCD_ComboA_1.Items.Add("点亮")
            _Edit_LCD_ComboA_1.Items.Add("熄灭")
            _Edit_LCD_ComboA_2.Items.Add("点亮")
            _Edit_LCD_ComboA_2.Items.Add("熄灭")
            _Edit_LCD_ComboA_3.Items.Add("点亮")
            _Edit_LCD_ComboA_3.Items.Add("熄灭")
            _Edit_LCD_Combo_0.Items.AddRange(PickItems)
            _Edit_LCD_Combo_1.Items.AddRange(PickItems)
            _Edit_LCD_Combo_2.Items.AddRange(PickItems)
            _Edit_LCD_Combo_3.Items.AddRange(PickItems)
        Else
            For inum = 0 To Initial_Value.OutItem_E.Length - 1
                PickItems(inum) = Format(inum, "000") & "  " & Initial_Value.OutItem_E(inum)
            Next inum
            _Edit_LCD_ComboA_0.Items.Add("Lit")
            _Edit_LCD_ComboA_0.Items.Add("Unlit")
            _Edit_LCD_ComboA_1.Items.Add("Lit")
            _Edit_LCD_ComboA_1.Items.Add("Unlit")
            _Edit_LCD_ComboA_2.Items.Add("Lit")
            _Edit_LCD_ComboA_2.Items.Add("Unlit")
            _Edit_LCD_ComboA_3.Items.Add("Lit")
            _Edit_LCD_ComboA_3.Items.Add("Unlit")
            _Edit_LCD_Combo_0.Items.AddRange(PickItems)
            _Edit_LCD_Combo_1.Items.AddRange(PickItems)
            _Edit_LCD_Combo_2.Items.AddRange(PickItems)
            _Edit_LCD_Combo_3.Items.AddRange(PickItems)
        End If
    End Sub

    ''' <summary>
    ''' Only the Chinese setting changes these captions; otherwise the designer text stays.
    ''' </summary>
    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.China Then
            _Frame2_20.Text = "模块LED标签"
            Insert_Command.Text = "设计插入标签"
        End If
    End Sub

    Private Sub ReadValue()
        ' StopCompare stays False while the combo boxes are set from code and is set back to True
        ' once all eight are set.
        Define.StopCompare = False

        ' Shifting right by 15 leaves bit 15, so &H8003 gives 1, which selects unlit.
        _Edit_LCD_ComboA_0.SelectedIndex = (CUShort(Define.IndataConfig(165) >> 15)) Mod &H2
        _Edit_LCD_ComboA_1.SelectedIndex = (CUShort(Define.IndataConfig(166) >> 15)) Mod &H2
        _Edit_LCD_ComboA_2.SelectedIndex = (CUShort(Define.IndataConfig(167) >> 15)) Mod &H2
        _Edit_LCD_ComboA_3.SelectedIndex = (CUShort(Define.IndataConfig(168) >> 15)) Mod &H2

        ' For a 16-bit word, shifting left and then right drops bit 15, so &H8003 gives index 3.
        _Edit_LCD_Combo_0.SelectedIndex = (CUShort(Define.IndataConfig(165) << 1) >> 1)
        _Edit_LCD_Combo_1.SelectedIndex = (CUShort(Define.IndataConfig(166) << 1) >> 1)
        _Edit_LCD_Combo_2.SelectedIndex = (CUShort(Define.IndataConfig(167) << 1) >> 1)
        _Edit_LCD_Combo_3.SelectedIndex = (CUShort(Define.IndataConfig(168) << 1) >> 1)

        Define.StopCompare = True
    End Sub

    Private Sub WriteValue()
        ' A nonzero ComboA index, meaning unlit, is passed as the flag. The output item index is
        ' passed as the value, with 15 as the bit position.
        Define.IndataConfig(165) = Common.BitSet(_Edit_LCD_ComboA_0.SelectedIndex <> 0, CUShort(_Edit_LCD_Combo_0.SelectedIndex), 15)
        Define.IndataConfig(166) = Common.BitSet(_Edit_LCD_ComboA_1.SelectedIndex <> 0, CUShort(_Edit_LCD_Combo_1.SelectedIndex), 15)
        Define.IndataConfig(167) = Common.BitSet(_Edit_LCD_ComboA_2.SelectedIndex <> 0, CUShort(_Edit_LCD_Combo_2.SelectedIndex), 15)
        Define.IndataConfig(168) = Common.BitSet(_Edit_LCD_ComboA_3.SelectedIndex <> 0, CUShort(_Edit_LCD_Combo_3.SelectedIndex), 15)

    End Sub


    Private Sub Insert_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Insert_Command.Click
        Frm_LedsInsert.ShowDialog()
    End Sub
End Class
