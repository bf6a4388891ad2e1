Imports System.Drawing
Imports System.IO

Public Class LedInsertTest
    <Fact>
    Public Sub InsertRestylesTheFourLabelsSavesLoadsAndPreviews()
        Program.Start()
        Ui.Run(Sub()
                   ' Assertions run inside the dialog's callback, within its message loop. A
                   ' failure is caught and rethrown only after Exit has closed the dialog, so a
                   ' failing test does not leave the modal window open and the main window
                   ' disabled.
                   Dim failure As Exception = Nothing
                   Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ert")
                   Open("LEDS")
                   ' Registered before Insert is clicked, because clicking Insert returns only
                   ' once the dialog has closed.
                   Ui.Answer("Frm_LedsInsert", Sub(f)
                                                   Dim w = CType(f, Frm_LedsInsert)
                                                   Dim leds = {w.LED1, w.LED2, w.LED3, w.LED4}
                                                   Try
                                                       ' The first label names item IndataConfig(165) with
                                                       ' bit 15 cleared. The 16-bit value shifted left then
                                                       ' right by one drops its top bit, so 0x8003 picks
                                                       ' item 3. The list is the Chinese or English one by
                                                       ' LanguageSoft.
                                                       Assert.Equal(If(LanguageSoft = Language.China, OutItem, OutItem_E)(IndataConfig(165) << 1 >> 1), w.LED1.Text)
                                                       ' Kept to check that Load restores the caption as
                                                       ' well as the style.
                                                       Dim caption = w.LED4.Text
                                                       ' The dialogs stand for the user's picks: their values are set while they show.
                                                       Ui.Answer("DialogForm", Sub(d)
                                                                                   w.ColorDialog1.Color = Color.Navy
                                                                                   Ui.Click(d, "OK")
                                                                               End Sub)
                                                       w.BackColor_Command.PerformClick()
                                                       Ui.Answer("DialogForm", Sub(d)
                                                                                   w.FontDialog1.Font = New Font(w.LED1.Font.FontFamily, 14, FontStyle.Italic)
                                                                                   w.FontDialog1.Color = Color.Yellow
                                                                                   Ui.Click(d, "OK")
                                                                               End Sub)
                                                       w.Font_Command.PerformClick()
                                                       ' All four labels take the picked back colour, font
                                                       ' colour and 14-point size. Colours are compared by
                                                       ' ARGB because Color equality also compares names.
                                                       Assert.All(leds, Sub(l) Assert.Equal({Color.Navy.ToArgb(), Color.Yellow.ToArgb(), 14}, {l.BackColor.ToArgb(), l.ForeColor.ToArgb(), CInt(l.Font.Size)}))
                                                       ' Save, Load, Print and Exit are on the first tab, the styles on the second.
                                                       w.SSTab1.SelectedIndex = 0
                                                       Ui.ChooseFile(file)
                                                       ' Save writes the styled labels to the .ert file
                                                       ' named through the file dialog.
                                                       w.Save_Command.PerformClick()
                                                       w.SSTab1.SelectedIndex = 1
                                                       ' Default resets every label to black back colour,
                                                       ' white text and size 10. Blanking the fourth
                                                       ' caption then makes Load's restore visible.
                                                       w.Default_Command.PerformClick()
                                                       Assert.All(leds, Sub(l) Assert.Equal({Color.Black.ToArgb(), Color.White.ToArgb(), 10}, {l.BackColor.ToArgb(), l.ForeColor.ToArgb(), CInt(l.Font.Size)}))
                                                       w.LED4.Text = ""
                                                       w.SSTab1.SelectedIndex = 0
                                                       Ui.ChooseFile(file)
                                                       w.Load_Command.PerformClick()
                                                       ' Load shows the loaded path in FileLoad_Text.
                                                       Assert.Equal(file, w.FileLoad_Text.Text)
                                                       Assert.Equal(caption, w.LED4.Text)
                                                       Assert.All(leds, Sub(l) Assert.Equal({Color.Navy.ToArgb(), Color.Yellow.ToArgb(), 14}, {l.BackColor.ToArgb(), l.ForeColor.ToArgb(), CInt(l.Font.Size)}))
                                                       ' Print: page setup, then the preview of the labels.
                                                       Dim previewed = False
                                                       ' Page setup is answered first. Then the preview's
                                                       ' Visible flag is taken as proof that it showed,
                                                       ' before it is closed.
                                                       Ui.Answer("DialogForm", Sub(d) Ui.Click(d, "OK"))
                                                       Ui.Answer("PrintPreviewDialog", Sub(p)
                                                                                           previewed = p.Visible
                                                                                           p.Close()
                                                                                       End Sub)
                                                       w.Print_Command.PerformClick()
                                                       Assert.True(previewed)
                                                   Catch ex As Exception
                                                       failure = ex
                                                   End Try
                                                   ' Exit is on the first tab, so the tab is switched
                                                   ' back whichever step failed.
                                                   w.SSTab1.SelectedIndex = 0
                                                   w.Exit_Command.PerformClick()
                                               End Sub)
                   CType(fr, Frm_LEDS).Insert_Command.PerformClick()
                   ' Rethrown on the test thread only now, after the dialog is gone.
                   If failure IsNot Nothing Then Throw failure
                   ' Exit gives the main window back.
                   Assert.True(Program.Main().Enabled)
               End Sub)
    End Sub
End Class
