''' <summary>
''' Edits the configuration of five relay outputs, each kept in one word of Define.IndataConfig at
''' indices 159 to 163. On load the captions are localised, the combo boxes are filled, and the
''' stored words are unpacked into them. Bit 15 of each word chooses the ComboA state, and the lower
''' bits choose the item in the matching Combo. The words are rebuilt from the selections when the
''' form closes, or when Enabled changes while Define.ReadWriteFlag is False. When Enabled changes
''' with the flag True, the words are read back into the boxes instead.
''' </summary>
Public Class Frm_Out_Relay

    
    ''' <summary>
    ''' Define.ReadWriteFlag picks the direction on each Enabled change: True reloads the boxes from
    ''' the shared configuration, and False saves the user's selections into it.
    ''' </summary>
    Private Sub Frm_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Define.ReadWriteFlag = True Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub
    Private Sub Frm_Out_Relay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The order matters because ReadValue sets SelectedIndex, which throws if the boxes have not
    ''' yet been filled by LoadData.
    ''' </summary>
    Private Sub Frm_Out_Relay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
        LoadData()
        ReadValue()
    End Sub
    Private Sub LoadData()
        Dim i As Int16

        ' The array is sized from OutItem in both language branches.
        Dim str(Initial_Value.OutItem.Length - 1) As String

        If Define.LanguageSoft = Define.Language.China Then

            For i = 0 To Initial_Value.OutItem.Length - 1
                ' Each entry has a zero-padded index before the name, for example item 7 shows as
                ' "007  " followed by its name, so the list position equals the stored number.
                str(i) = Format(i, "000") + "  " + Initial_Value.OutItem(i)
            Next i

            _Edit_Out_ComboA_0.Items.AddRange(Initial_Value.Out_State)
            _Edit_Out_ComboA_1.Items.AddRange(Initial_Value.Out_State)
            _Edit_Out_ComboA_2.Items.AddRange(Initial_Value.Out_State)
            _Edit_Out_ComboA_3.Items.AddRange(Initial_Value.Out_State)
            _Edit_Out_ComboA_4.Items.AddRange(Initial_Value.Out_State)

            _Edit_Out_Combo_0.Items.AddRange(str)
            _Edit_Out_Combo_1.Items.AddRange(str)
            _Edit_Out_Combo_2.Items.AddRange(str)
            _Edit_Out_Combo_3.Items.AddRange(str)
            _Edit_Out_Combo_4.Items.AddRange(str)
        Else

            For i = 0 To Initial_Value.OutItem_E.Length - 1
                str(i) = Format(i, "000") + "  " + Initial_Value.OutItem_E(i)
            Next i

            _Edit_Out_ComboA_0.Items.AddRange(Initial_Value.Out_State_E)
            _Edit_Out_ComboA_1.Items.AddRange(Initial_Value.Out_State_E)
            _Edit_Out_ComboA_2.Items.AddRange(Initial_Value.Out_State_E)
            _Edit_Out_ComboA_3.Items.AddRange(Initial_Value.Out_State_E)
            _Edit_Out_ComboA_4.Items.AddRange(Initial_Value.Out_State_E)

            _Edit_Out_Combo_0.Items.AddRange(str)
            _Edit_Out_Combo_1.Items.AddRange(str)
            _Edit_Out_Combo_2.Items.AddRange(str)
            _Edit_Out_Combo_3.Items.AddRange(str)
            _Edit_Out_Combo_4.Items.AddRange(str)
        End If

    End Sub
    Private Sub Linguister()

        ' Only the Chinese setting overwrites these captions, so other languages keep the text set
        ' in the designer.
        If Define.LanguageSoft = Define.Language.China Then
            _Frame2_18.Text = "模块继电器输出（有源）"
            _Frame2_19.Text = "模块继电器输出（无源）"
            _Label2_14.Text = "输出口1-3为直流有源输出，其容量为16A"
            _Label2_17.Text = "输出口4-5为无源输出，其容量为AC 250V 16A"
        End If

    End Sub
    Private Sub ReadValue()
        Define.StopCompare = False
        ' (x >> 15) Mod 2 isolates bit 15: a stored 32775 (bit 15 plus 7) gives 1 for ComboA here.
        _Edit_Out_ComboA_0.SelectedIndex = (Define.IndataConfig(159) >> 15) Mod 2
        _Edit_Out_ComboA_1.SelectedIndex = (Define.IndataConfig(160) >> 15) Mod 2
        _Edit_Out_ComboA_2.SelectedIndex = (Define.IndataConfig(161) >> 15) Mod 2
        _Edit_Out_ComboA_3.SelectedIndex = (Define.IndataConfig(162) >> 15) Mod 2
        _Edit_Out_ComboA_4.SelectedIndex = (Define.IndataConfig(163) >> 15) Mod 2

        ' The left-then-right shift by one drops the highest bit of the stored word, so the rest
        ' is the item index; the same 32775 selects item 7.
        _Edit_Out_Combo_0.SelectedIndex = (Define.IndataConfig(159) << 1) >> 1
        _Edit_Out_Combo_1.SelectedIndex = (Define.IndataConfig(160) << 1) >> 1
        _Edit_Out_Combo_2.SelectedIndex = (Define.IndataConfig(161) << 1) >> 1
        _Edit_Out_Combo_3.SelectedIndex = (Define.IndataConfig(162) << 1) >> 1
        _Edit_Out_Combo_4.SelectedIndex = (Define.IndataConfig(163) << 1) >> 1

        Define.StopCompare = True

    End Sub
    Private Sub WriteValue()

        ' Each word is rebuilt by passing Common.BitSet the state index, the item index and
        ' position 15, matching the layout that ReadValue unpacks.
        Define.IndataConfig(159) = Common.BitSet(_Edit_Out_ComboA_0.SelectedIndex, _Edit_Out_Combo_0.SelectedIndex, 15)
        Define.IndataConfig(160) = Common.BitSet(_Edit_Out_ComboA_1.SelectedIndex, _Edit_Out_Combo_1.SelectedIndex, 15)
        Define.IndataConfig(161) = Common.BitSet(_Edit_Out_ComboA_2.SelectedIndex, _Edit_Out_Combo_2.SelectedIndex, 15)
        Define.IndataConfig(162) = Common.BitSet(_Edit_Out_ComboA_3.SelectedIndex, _Edit_Out_Combo_3.SelectedIndex, 15)
        Define.IndataConfig(163) = Common.BitSet(_Edit_Out_ComboA_4.SelectedIndex, _Edit_Out_Combo_4.SelectedIndex, 15)

    End Sub

End Class
