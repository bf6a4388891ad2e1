''' <summary>
''' Shared helpers for the application. They save and load the settings file, pick Chinese or
''' English text by LanguageSoft, convert between signed and unsigned integers and read bit states
''' for the indicators. They also parse a font header into glyph tables, run Modbus RTU style
''' requests over the serial port and keep groups of scrollbars in strict ascending order.
''' ReadWriteData depends on state shared across the module: Calc_CRC accumulates into CRCH/CRCL,
''' which must be reset to &amp;HFF before each frame. Tmr_Rxd's tick sets Tmr_Rxd_Flag to end the
''' receive wait, and the decoded words land in InData, which ReadModConfig then copies out.
''' Com_Err, set by OpenCom, stops both later opens and transfers until the port changes or opens
''' successfully.
''' </summary>
Module Common

   ''' <summary>
   ''' One-shot receive timeout for ReadWriteData; WithEvents lets Tmr_Rxd_Tick handle its ticks.
   ''' </summary>
   Public WithEvents Tmr_Rxd As New Timer

   Public Sub SaveConfig()
      '## 保存软件配置
      Dim filename As String = ""
      ReDim SysConfig(10)
      Dim path As String

      path = Application.StartupPath & "\Config.dat" '配置文件在程序所在目录，文件名为 Config.dat
      Dim FNum As Integer = FreeFile()
      ' Output mode creates or overwrites the file; Write emits comma-delimited fields, and
      ' SysInit must read them back in exactly this order.
      FileOpen(FNum, path, OpenMode.Output)
      ' The product name comes first only as a leading field; SysInit reads it and discards it.
      Write(FNum, Application.ProductName)
      Write(FNum, LanguageSoft)
      Write(FNum, ComPort)
      Write(FNum, LogoDisplay)
      Write(FNum, OperatePW(0, 0))
      Write(FNum, OperatePW(0, 1))
      Write(FNum, OperatePW(1, 0))
      FileClose(FNum)
   End Sub

   ''' <summary>
   ''' Reads back what SaveConfig wrote, in the same order; with no file the defaults stand.
   ''' </summary>
   Public Sub SysInit()
      '## 读取软件配置
      Dim product As String = ""
      Dim lang As Integer
      Dim FNum As Integer = FreeFile()
      ' Any failure, such as a missing or short file, is swallowed: fields read before the failure
      ' keep their new values and the rest keep their defaults.
      Try
         FileOpen(FNum, Application.StartupPath & "\Config.dat", OpenMode.Input)
         Input(FNum, product)
         ' The language is read into an Integer first and then assigned to LanguageSoft.
         Input(FNum, lang)
         LanguageSoft = lang
         Input(FNum, ComPort)
         Input(FNum, LogoDisplay)
         Input(FNum, OperatePW(0, 0))
         Input(FNum, OperatePW(0, 1))
         Input(FNum, OperatePW(1, 0))
      Catch ex As Exception
      End Try
      FileClose(FNum)
   End Sub

   Public Function EventLogName(ByVal Num As Byte) As String
      '## 合成事件名称
      If Num > 100 Then
         Return (Fun01Name(56 + Num - 101))
      Else
         Return (Fun01Name(8 + Num - 1))
      End If
   End Function

   Public Function OutItemStr(data As UShort) As String
      ' Values with the top bit set drop that bit before indexing, e.g. 32770 -> 2, so both halves
      ' of the range share one table.
      If LanguageSoft = Language.China Then
         If data >= 32768 Then
            Return OutItem(data - 32767 - 1)
         Else
            Return OutItem(data)
         End If
      Else
         If data >= 32768 Then
            Return OutItem_E(data - 32767 - 1)
         Else
            Return OutItem_E(data)
         End If
      End If
   End Function

   ''' <summary>
   ''' Like the three functions below, this picks the Chinese or the English table by LanguageSoft
   ''' with the same index.
   ''' </summary>
   Public Function DIn_StateStr(data As UShort) As String
      If LanguageSoft = Language.China Then
         Return DIn_State(data)
      Else
         Return DIn_State_E(data)
      End If
   End Function

   Public Function DIn_RnageStr(data As UShort) As String
      If LanguageSoft = Language.China Then
         Return DIn_Rnage(data)
      Else
         Return DIn_Rnage_E(data)
      End If
   End Function

   Public Function DIn_ActionStr(data As UShort) As String
      If LanguageSoft = Language.China Then
         Return DIn_Action(data)
      Else
         Return DIn_Action_E(data)
      End If
   End Function

   Public Function DInItemStr(data As UShort) As String
      If LanguageSoft = Language.China Then
         Return DInItem(data)
      Else
         Return DInItem_E(data)
      End If
   End Function


   Public Function Cint32(ByVal Data As UInteger) As Integer
      '## 把无符号32位整数转换为有符号32位
      If Data >= &H80000000L Then    ' H80000000L=2^31 H100000000L=2^32
         Return (Data - &H100000000L)
      Else
         Return (Data)
      End If
   End Function
   Public Function Cint16(ByVal Data As UInt16) As Int16
      '## 把无符号16位整数转换为有符号16位
      If Data >= &H8000 Then    ' H8000=2^15 H10000=2^16
         Return (Data - &H10000)
      Else
         Return (Data)
      End If
   End Function
   Public Function Cuint16(ByVal Data As Int16) As UInt16
      '## 把有符号16位整数转换为无符号16位
      If Data < 0 Then      ' H10000=2^16
         Return (&H10000 + Data)
      Else
         Return (Data)
      End If
   End Function

   Public Sub DigitalDisplay(ByRef Pbox As PictureBox, ByVal Bit As UInt16)
      '## 设置开关量指示
      If BitState(Bit) Then
         Pbox.Image = My.Resources.开关_合
      Else
         Pbox.Image = My.Resources.开关_断
      End If
   End Sub

   Public Sub LedDisplay(ByRef Pbox As PictureBox, ByVal Bit As UInt16)
      '## 设置LED指示
      If BitState(Bit) Then
         Pbox.Image = My.Resources.LED亮
      Else
         Pbox.Image = My.Resources.LED灭
      End If
   End Sub
   Public Function BitState(ByVal D As UInt16) As Boolean
      '## 读取指定DO的数值
      If D Mod 16 < 8 Then
         Return (IIf(((BitData(D \ 16) >> (D Mod 16 + 8)) And &H1) = 1, True, False))
      Else
         Return (IIf(((BitData(D \ 16) >> (D Mod 16 - 8)) And &H1) = 1, True, False))
      End If
   End Function

   ''' <summary>
   ''' This parses a C header in two phases. First the text between the comment markers goes into
   ''' StrWord; then numbered blocks fill Hzk with 24 bytes per Chinese glyph and Ezk with 12 bytes
   ''' per English glyph.
   ''' </summary>
   Public Sub ReadWords()
      '## 读取字库
      Dim hz12k_filename As String
      Dim l As Int16
      Dim IY As Int16
      Dim X As Int16 = 0
      Dim Y As Byte
      Dim K As Boolean
      Dim readOK As Boolean
      Dim hz12k_Area(12) As String
      Dim hz12k_Start As Boolean = False
      Dim StrLine As String = ""
      '汉字
      hz12k_filename = Application.StartupPath & "\hgm6500_hz12.h"
      l = FreeFile()
      FileOpen(l, hz12k_filename, OpenMode.Input)
      StrWord = ""
      ' Each Input call returns one comma- or line-delimited field, not a whole line; DoEvents
      ' keeps the UI responsive during the long parse.
      Do While Not EOF(l)
         My.Application.DoEvents()
         Input(l, StrLine)
         '## 读取汉字
         If readOK = False Then
            ' The field that carries the closing marker is still appended to StrWord before phase
            ' one ends.
            If InStr(StrLine, "/*") > 0 Then    '标志开始
               hz12k_Start = True
            ElseIf hz12k_Start Then
               If InStr(StrLine, "*/") > 0 Then      '标志汉字部分结束 
                  hz12k_Start = False
                  readOK = True
               End If
               StrWord &= Trim(StrLine)
            End If
            '## 读取12X12
         Else
            ' Chinese glyph blocks start at a field containing "//" plus the running counter X,
            ' starting at "//0". K = True routes the following fields to Hzk.
            If InStr(StrLine, "//" & LTrim(Str(X))) > 0 Then  '标志开始
               K = True
               hz12k_Start = True
               X = X + 1
               Y = 0
            Else

               If hz12k_Start And K = True Then
                  StrLine = LTrim(StrLine)
                  If StrLine.Length > 3 Then
                     ' Characters 3-4 of each trimmed field longer than 3 characters are parsed as
                     ' hex into the next byte of glyph X-1.
                     Hzk(X - 1, Y) = CByte("&h" & Mid(StrLine, 3, 2))
                     Y = Y + 1
                  End If
                  If Y >= 24 Then
                     hz12k_Start = False
                  End If
               Else
                  '## 读取英文字符
                  If InStr(StrLine, "--" & Hex(IY \ 16) & Hex(IY Mod 16) & "H") > 0 Then  '标志开始
                     K = False
                     hz12k_Start = True
                     IY = IY + 1
                     Y = 0
                  Else
                     If hz12k_Start And K = False Then
                        StrLine = LTrim(StrLine)
                        If StrLine.Length > 3 Then
                           Ezk(IY - 1, Y) = CByte("&h" & Mid(StrLine, 3, 2))
                           Y = Y + 1
                        End If
                        If Y >= 12 Then
                           hz12k_Start = False
                        End If
                     End If
                  End If
               End If
            End If
         End If
      Loop
      FileClose(l)
   End Sub

   Public Function OpenCom() As Boolean
      '## 打开通讯口
      On Error GoTo openErr
      ' If the port is already open on the configured name, this succeeds at once. If it is open
      ' on a different name, the port is closed and reopened below.
      If COM.IsOpen Then
         If COM.PortName <> ComPort Then
            COM.Close()
         Else
            Com_Err = False
            Return (True)
         End If
      Else
         ' A closed port whose last open attempt on the same name failed is not retried, so the
         ' error box is not shown again on every poll.
         If Com_Err And (COM.PortName = ComPort) Then
            Return (False)
         End If
      End If

      COM.PortName = ComPort
      COM.Open()
      Com_Err = False
      Return (True)
' Open failures land here: the message is shown and Com_Err is set to block retries.
openErr:
      MsgBox(Err.Description, MsgBoxStyle.Exclamation)
      Com_Err = True
      Return (False)
   End Function

   Public Function ReadModConfig(ByRef Data1() As UInt16) As Boolean
      '读取系统模块配置
      Dim j As Short
      Dim ret As Boolean = False

      If OpenCom() = False Then Return (ret)

      ' Function 3 reads as many registers as Data1 holds, starting at register 1000; on success
      ' InData has that same length and is copied in order.
      If ReadWriteData(ModAddr, 3, 1000, Data1.GetLongLength(0)) Then
         For Each i As UInt16 In InData
            Data1(j) = i
            j += 1
         Next
         ret = True
      End If

      Return (ret)

   End Function

   Public Sub Tmr_Rxd_Tick(sender As Object, e As EventArgs) Handles Tmr_Rxd.Tick
      ' Raising the flag and disabling the timer ends the wait loop in ReadWriteData after one
      ' interval.
      Tmr_Rxd_Flag = True
      Tmr_Rxd.Enabled = False
   End Sub

   Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt16, ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean
      ' Receive timeout, in milliseconds, for each attempt.
      Const ReadTime As Integer = 400

      Dim ReBytes() As Byte
      Dim DataNum As UInt16
      Dim DataPnt As UInt16
      Dim i As UInt16
      Dim SkipD As UInt16 = 0
      Dim IsOK As Boolean
      Dim Pnt As Byte
      Dim ErrTimes As Byte = 3
      Dim ByteNumReq As UInt16

      On Error GoTo ReadWrite_Err

      ' Com_Hold stays True while the exchange runs and is cleared at the common exit.
      Com_Hold = True

      Do While True
         ' Function 3 reads are split into chunks of at most 120 registers, e.g. DataLeng=250 ->
         ' 120, 120, 10 at offsets SkipD 0, 120, 240.
         If DataLeng > 120 And FunNum = 3 Then
            DataNum = 120
         Else
            DataNum = DataLeng
         End If

         ErrTimes = 3
         ' ByteNumReq keeps the caller's expected reply length so that each retry starts from it
         ' again; 0 means it is derived below.
         ByteNumReq = ByteNum
         Do While True
            IsOK = False
            If Com_Err Then GoTo ReadWrite_Err

            ' The reply length comes from the function code. Function 1 gives ceil(n/8)+5 with a
            ' minimum of 7, e.g. 20 coils -> 8. Function 3 gives 2n+5, e.g. 10 registers -> 25.
            ' Functions 5 and 6 echo 8 bytes. DataPnt is the data byte count and Pnt the offset of
            ' the first data byte.
            If ByteNum = 0 Then
               If FunNum = 1 Then
                  If DataNum <= 16 Then
                     ByteNum = 7
                  Else
                     ByteNum = DataNum \ 8 + IIf(DataNum Mod 8 <> 0, 1, 0) + 5
                  End If
                  DataPnt = ByteNum - 5
                  Pnt = 3
               ElseIf FunNum = 3 Then
                  ByteNum = DataNum * 2 + 5
                  DataPnt = ByteNum - 5
                  Pnt = 3
               ElseIf FunNum = 5 Then
                  ByteNum = 8
                  DataPnt = ByteNum - 6
                  Pnt = 4
               ElseIf FunNum = 6 Then
                  ByteNum = 8
                  DataPnt = ByteNum - 6
                  Pnt = 3
               End If
            Else
               ' With a caller-given length, function 12 replies carry data from offset 2 with 4
               ' overhead bytes; other codes start at offset 3 with 5.
               If FunNum = 12 Then
                  DataPnt = ByteNum - 4
                  Pnt = 2
               Else
                  DataPnt = ByteNum - 5
                  Pnt = 3
               End If
            End If

            ' Request frame: address, function, start register hi/lo, count hi/lo, then CRC low
            ' and high. For functions 5 and 6 the count field carries DataLeng as the value to
            ' write.
            ReDim ReBytes(7)
            ReBytes(0) = Addr
            ReBytes(1) = FunNum
            ReBytes(2) = (StartAddr + SkipD) >> 8
            ReBytes(3) = (StartAddr + SkipD) And &HFF
            ReBytes(4) = DataNum >> 8
            ReBytes(5) = DataNum And &HFF
            ' The CRC accumulator must be reset to &HFFFF before each frame, because Calc_CRC
            ' keeps state in the shared CRCH/CRCL.
            CRCH = &HFF
            CRCL = &HFF
            Call Calc_CRC(ReBytes(0))
            Call Calc_CRC(ReBytes(1))
            Call Calc_CRC(ReBytes(2))
            Call Calc_CRC(ReBytes(3))
            Call Calc_CRC(ReBytes(4))
            Call Calc_CRC(ReBytes(5))
            ReBytes(6) = CRCL
            ReBytes(7) = CRCH

            COM.WriteTimeout = 200
            COM.ReadTimeout = 200
            ' Stale bytes are dropped so that the reply read below starts with this request's
            ' answer.
            COM.DiscardOutBuffer()
            COM.DiscardInBuffer()
            COM.Write(ReBytes, 0, 8)

            ' When no reply length is known, the frame is only sent and the call returns False
            ' without waiting.
            If ByteNum = 0 Then Return (IsOK)
            ReDim ReBytes(ByteNum - 1)
            Tmr_Rxd_Flag = False
            Tmr_Rxd.Interval = ReadTime
            Tmr_Rxd.Enabled = True
            ' This busy-waits until exactly ByteNum bytes are buffered or the timer fires.
            ' DoEvents lets the tick run; if more bytes than expected arrive, the wait lasts the
            ' full timeout.
            Do While Not Tmr_Rxd_Flag
               If COM.BytesToRead = ByteNum Then Exit Do
               Application.DoEvents()
            Loop
            Tmr_Rxd.Enabled = False
            If COM.BytesToRead > 0 Then COM.Read(ReBytes, 0, ByteNum)

            COM.DiscardInBuffer()
            CRCH = &HFF
            CRCL = &HFF
            ' The CRC covers every byte but the last two, and the result is compared with the
            ' trailing low and high CRC bytes.
            For i = 0 To ByteNum - 3
               Call Calc_CRC(ReBytes(i))
               Application.DoEvents()
            Next
            ' InData is resized before the check, keeping earlier chunks. Each pair of data bytes
            ' forms one big-endian word at i\2+SkipD; e.g. a 2-register read gives InData(SkipD) =
            ' byte3<<8 + byte4.
            ReDim Preserve InData(((DataPnt + 1) \ 2 - 1) + SkipD)
            If (ReBytes(ByteNum - 2) = CRCL) And (ReBytes(ByteNum - 1) = CRCH) Then
               For i = 0 To DataPnt - 1 Step 2
                  InData(i \ 2 + SkipD) = (ReBytes(i + Pnt))
                  InData(i \ 2 + SkipD) = (InData(i \ 2 + SkipD) << 8) + ReBytes(i + Pnt + 1)
               Next
               IsOK = True
            End If

            ' Each bad reply costs one of three attempts; after the third, the outer loop ends
            ' with IsOK False.
            If Not IsOK Then
               ErrTimes -= 1
               ByteNum = ByteNumReq
               If ErrTimes > 0 Then Continue Do
            End If
            Exit Do
         Loop
         If Not IsOK Then Exit Do

         ' Only multi-chunk transfers advance the offset and request the next chunk; ByteNum is
         ' reset so its length is derived again.
         If DataLeng > 120 And (FunNum <> 1) And (FunNum <> 5) And (FunNum <> 6) Then
            SkipD = SkipD + 120
            DataLeng = DataLeng - 120
            ByteNum = 0
         Else
            Exit Do
         End If
      Loop

' Normal exits and runtime errors both end here, and ComData_Err mirrors the final result.
ReadWrite_Err:
      If IsOK = False Then
         ComData_Err = True
      Else
         ComData_Err = False
      End If
      Com_Hold = False
      Return (IsOK)
   End Function

   Public Function Info(ByVal inftxt As info_Text) As String
      '## 获取信息文本
      If LanguageSoft = Language.China Then
         Return (info_Text_C(inftxt))
      Else
         Return (info_Text_E(inftxt))
      End If
   End Function

   ''' <summary>
   ''' This is the reflected CRC-16 used by Modbus RTU. Each bit shifts the 16-bit pair right and
   ''' XORs &amp;HA001 when the shifted-out bit was 1.
   ''' </summary>
   Public Sub Calc_CRC(ByVal Va As Byte)
      CRCL = CRCL Xor Va
      For i As Integer = 0 To 7
         If (CRCL And &H1) = &H1 Then
            Call ShiftR(CRCH, CRCL)
            CRCH = CRCH Xor &HA0
            CRCL = CRCL Xor &H1
         Else
            Call ShiftR(CRCH, CRCL)
         End If
      Next
   End Sub

   ''' <summary>
   ''' Shifts VH:VL right by one as a single 16-bit value, carrying bit 0 of VH into bit 7 of VL.
   ''' </summary>
   Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
      VL = VL \ 2
      If VH And &H1 Then
         VL = VL Or &H80
      End If
      VH = VH \ 2
   End Sub

   ''' <summary>
   ''' This replaces the 4-bit field at bit c of a with b. e.g. a=&amp;H1234, b=5, c=4: &amp;H123
   ''' with its low nibble cleared is &amp;H120, plus 5 gives &amp;H125, shifted back gives
   ''' &amp;H1250, and adding the low 4 bits of a (4) gives &amp;H1254.
   ''' </summary>
   Public Function ValueSet(ByVal a As UInt16, ByVal b As UInt16, ByVal c As UInt16) As UInt16
      Dim ret As UInt16

      Dim di As UShort = &HF
      '取反
      di = Not di
      ret = ((a >> (c And &HF)) And (di And &HFFFF)) + b
      ret = (ret << (c And &HF)) + (a Mod (2 ^ c))
      Return ret
   End Function

   ''' <summary>
   ''' Items are appended in order; existing entries are kept.
   ''' </summary>
   Public Sub Combo_Add_Item(Combo As ComboBox, Items() As String)
      Dim i As Integer
      For i = 0 To Items.GetLength(0) - 1
         Combo.Items.Add(Items(i))
      Next
   End Sub

   Public Sub Add_TreeNode(ByVal TopKey As String, ByVal Key As String, ByVal Text As String)
      Dim TN() As TreeNode
      ' Find searches the whole tree, and the first node with TopKey gets the child; if none
      ' exists, TN(0) throws.
      TN = MDI_Main.Tree_Main.Nodes.Find(TopKey, True)
      TN(0).Nodes.Add(Key, Text)
   End Sub

   Public Sub Remove_TreeNode(ByVal Key As String)
      Dim TN() As TreeNode
      ' Only the first node with Key is removed; a missing key does nothing.
      TN = MDI_Main.Tree_Main.Nodes.Find(Key, True)
      If TN.Length > 0 Then
         ' Node.Remove: Mono's Nodes.Remove finds only the collection's own children.
         TN(0).Remove()
      End If
   End Sub

   Public Function DisTime(ByVal Sec As UInteger, Optional ByVal multiple As Decimal = 1) As String
      Dim sec1 As Decimal

      ' Decimal keeps fractions, which show only in the seconds field. e.g. 3725 -> "1h 2m 5s",
      ' and 15 with multiple 0.1 -> "1.5s".
      sec1 = CDec(multiple) * CDec(Sec)
      If sec1 < 60 Then
         Return (sec1 & "s")
      ElseIf sec1 < 3600 Then
         Return (CLng(Int(sec1)) \ 60 & "m " & sec1 Mod 60 & "s")
      ElseIf sec1 < 86400 Then
         Return (CLng(Int(sec1)) \ 3600 & "h " & CLng(Int(sec1 Mod 3600)) \ 60 & "m " & sec1 Mod 3600 Mod 60 & "s")
      Else
         Return (CLng(Int(sec1)) \ 86400 & "d " & CLng(Int(sec1 Mod 86400)) \ 3600 & "h " & CLng(Int(sec1 Mod 86400 Mod 3600)) \ 60 & "m " & sec1 Mod 86400 Mod 3600 Mod 60 & "s")
      End If
   End Function

   ''' <summary>
   ''' Only the low 4 bits of b select the bit, e.g. Checked with a=0, b=3 -&gt; 8; unchecked clears
   ''' that bit.
   ''' </summary>
   Public Function BitSet(ByVal Checked As Boolean, ByVal a As UInt16, ByVal b As UInt16) As UInt16
      '设置指定位数据
      Return (IIf(Checked, a Or (1 << (b And &HF)), a And Not (1 << (b And &HF))))
   End Function

   ''' <summary>
   ''' This keeps Current strictly between before and after and runs only while StopCompare is True.
   ''' A neighbor that is hidden and not the flashing bar is pushed along, clamped to its range;
   ''' otherwise Current is pulled back one step away from it.
   ''' </summary>
   Public Sub Compare_HscrollBar2(ByRef Current As HScrollBar, Optional ByRef before As HScrollBar = Nothing, Optional ByRef after As HScrollBar = Nothing)
      '## 相邻滚动控件数据同步
      If StopCompare = False Then Exit Sub

      If Not after Is Nothing Then
         If Current.Value >= after.Value Then
            ' The adjustment is attempted only if Current can sit below after.
            If Current.Minimum <= after.Value - 1 Then
               If after.Visible = False And FlashHScroll IsNot after Then
                  If Current.Value + 1 > after.Maximum Then
                     after.Value = after.Maximum
                  Else
                     after.Value = Current.Value + 1
                  End If
               Else
                  If Current.Visible Then Current.Value = after.Value - 1
               End If
               If FlashHScroll IsNot Nothing Then
                  If FlashHScroll.Visible = False Then FlashHScroll.Visible = True
               End If
               If after.Visible = False Then
                  FlashHScroll = Nothing
               Else
                  FlashHScroll = after
               End If
               ' A visible neighbor that caused the adjustment becomes FlashHScroll. The
               ' previously flashing bar is made visible again, and the flash timer restarts with
               ' Tag 0.
               MDI_Main.Tmr_FlashHScroll.Tag = 0
               MDI_Main.Tmr_FlashHScroll.Enabled = True
            End If
         End If
      End If
      If Not before Is Nothing Then
         If Current.Value <= before.Value Then
            If Current.Maximum >= before.Value + 1 Then
               If before.Visible = False And FlashHScroll IsNot before Then
                  If Current.Value - 1 < before.Minimum Then
                     before.Value = before.Minimum
                  Else
                     before.Value = Current.Value - 1
                  End If
               Else
                  If Current.Visible Then Current.Value = before.Value + 1
               End If
               If FlashHScroll IsNot Nothing Then
                  If FlashHScroll.Visible = False Then FlashHScroll.Visible = True
               End If
               If before.Visible = False Then
                  FlashHScroll = Nothing
               Else
                  FlashHScroll = before
               End If
               MDI_Main.Tmr_FlashHScroll.Tag = 0
               MDI_Main.Tmr_FlashHScroll.Enabled = True
            End If
         End If
      End If
   End Sub
   ''' <summary>
   ''' This keeps up to eight bars in strictly ascending order around the moved bar. Hidden bars
   ''' that are not flashing are shifted as a block until a gap or a visible bar is reached.
   ''' </summary>
   Public Sub Compare_HscrollBar1(ByRef CurrentBar As HScrollBar, ByRef HSBar1 As HScrollBar, ByRef HSBar2 As HScrollBar, Optional ByRef HSBar3 As HScrollBar = Nothing, Optional ByRef HSBar4 As HScrollBar = Nothing,
                                  Optional ByRef HSBar5 As HScrollBar = Nothing, Optional ByRef HSBar6 As HScrollBar = Nothing, Optional ByRef HSBar7 As HScrollBar = Nothing, Optional ByRef HSBar8 As HScrollBar = Nothing)

      '## 相邻滚动条数据同步
      Dim i, j, k As Int16
      Dim HSC(8) As HScrollBar
      Dim Cur As Byte
      Dim Last As Byte = 7
      Dim Res As Byte
      If StopCompare = False Then Exit Sub

      HSC(0) = HSBar1 : HSC(1) = HSBar2 : HSC(2) = HSBar3
      HSC(3) = HSBar4 : HSC(4) = HSBar5 : HSC(5) = HSBar6
      HSC(6) = HSBar7 : HSC(7) = HSBar8
      ' Res = 8 points at the always-empty slot HSC(8), so no flash starts unless a neighbor stops
      ' the move.
      Res = 8
      For j = 0 To 7
         If CurrentBar Is HSC(j) Then Cur = j

         ' The first missing bar ends the list; with all eight given, Last stays 7.
         If HSC(j) Is Nothing Then
            Last = j - 1
            Exit For
         End If
      Next

      If Last <> Cur Then
         If HSC(Cur).Value >= HSC(Cur + 1).Value Then
            If HSC(Cur + 1).Visible = False And FlashHScroll IsNot HSC(Cur + 1) Then
               For i = Cur + 1 To Last
                  If i <> Last Then
                     ' A tight pair whose next bar is visible or flashing blocks the move. e.g.
                     ' values 10, 20, 21 with bar 1 hidden and bar 0 moved to 25 -> bar 0 becomes
                     ' 19 and bar 2 flashes.
                     If HSC(i).Value + 1 >= HSC(i + 1).Value Then
                        If HSC(i + 1).Visible Or FlashHScroll Is HSC(i + 1) Then
                           HSC(Cur).Value = HSC(i).Value - (i - Cur)
                           Res = i + 1
                           Exit For
                        End If
                     Else
                        If (HSC(Cur).Value + (i - Cur)) >= HSC(i + 1).Value Then
                           For k = Cur + 1 To i
                              HSC(k).Value = HSC(Cur).Value + (k - Cur)
                           Next
                        Else
                           For k = Cur To i
                              HSC(k).Value = HSC(i + 1).Value - (i + 1 - k)
                           Next
                        End If
                        Exit For
                     End If
                  Else
                     ' At the last bar the limit is its Maximum instead of a following bar.
                     If (HSC(Cur).Value + (i - Cur)) >= HSC(i).Maximum Then
                        For k = Cur + 1 To i
                           HSC(k).Value = HSC(Cur).Value + (k - Cur)
                        Next
                     Else
                        For k = Cur To i
                           HSC(k).Value = HSC(i).Maximum - (i - k)
                        Next
                     End If
                     Exit For
                  End If
               Next
            Else
               ' A visible next bar stops the move directly; at its Minimum, both bars are placed
               ' at Minimum and Minimum+1.
               Res = Cur + 1
               If HSC(Cur + 1).Value = HSC(Cur + 1).Minimum Then
                  HSC(Cur).Value = HSC(Cur).Minimum
                  HSC(Cur + 1).Value = HSC(Cur + 1).Minimum + 1
               Else
                  HSC(Cur).Value = HSC(Cur + 1).Value - 1
               End If
            End If
         End If
      End If

      ' This mirrors the forward pass toward lower indices, bounded by bar 0's Minimum.
      If Cur <> 0 Then
         If HSC(Cur).Value <= HSC(Cur - 1).Value Then
            If HSC(Cur - 1).Visible = False And FlashHScroll IsNot HSC(Cur - 1) Then
               For i = Cur - 1 To 0 Step -1
                  If i <> 0 Then
                     If HSC(i).Value - 1 <= HSC(i - 1).Value Then
                        If HSC(i - 1).Visible Or FlashHScroll Is HSC(i - 1) Then
                           HSC(Cur).Value = HSC(i).Value + (Cur - i)
                           Res = i - 1
                           Exit For
                        End If
                     Else
                        If (HSC(Cur).Value - (Cur - i)) >= HSC(i - 1).Value Then
                           For k = Cur - 1 To i Step -1
                              HSC(k).Value = HSC(Cur).Value - (Cur - k)
                           Next
                        Else
                           For k = Cur To i Step -1
                              HSC(k).Value = HSC(i - 1).Value + ((k - i) + 1)
                           Next
                        End If
                        Exit For
                     End If
                  Else
                     If (HSC(Cur).Value - (i + Cur)) >= HSC(i).Minimum Then
                        For k = Cur - 1 To 0 Step -1
                           HSC(k).Value = HSC(Cur).Value - (Cur - k)
                        Next
                     Else
                        For k = Cur To 0 Step -1
                           HSC(k).Value = HSC(i).Minimum + (k - i)
                        Next
                     End If
                     Exit For
                  End If
               Next
            Else
               Res = Cur - 1
               HSC(Cur).Value = HSC(Cur - 1).Value + 1
            End If
         End If
      End If
      If FlashHScroll IsNot Nothing Then
         If FlashHScroll.Visible = False Then FlashHScroll.Visible = True
      End If
      ' Res still at 8 means no bar blocked the move, so the flash timer is left alone.
      If HSC(Res) Is Nothing Then Exit Sub
      If HSC(Res).Visible = False Then
         FlashHScroll = Nothing
      Else
         FlashHScroll = HSC(Res)
      End If
      MDI_Main.Tmr_FlashHScroll.Tag = 0
      MDI_Main.Tmr_FlashHScroll.Enabled = True
   End Sub

   ''' <summary>
   ''' Raising Read through d lets every handler of an instance react to one refresh call.
   ''' </summary>
   Public Class RefreshData

      Public Event Read()
      Public Sub d()
         RaiseEvent Read()
      End Sub
   End Class

End Module
