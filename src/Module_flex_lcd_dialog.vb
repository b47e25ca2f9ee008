''' <summary>
''' Lets the user save one of four C source texts held in Resource1 to disk, chosen by the selected
''' tab of Formccscflexlcd's TabControl1. Each of the four routines acts only when its own tab
''' index, 0 to 3, is selected, so calling all four in turn shows at most one dialog. Each presets
''' SaveFileDialog1's file name, start folder, title and filter, then writes the chosen resource
''' text using FileOpen, PrintLine and FileClose on file number 1.
''' </summary>
Module Module_flex_lcd_dialog
    ''' <summary>
    ''' Writes flex_lcd_2x16 when tab 0 is selected; any other index, including -1 when no tab is
    ''' selected, makes it return without showing anything.
    ''' </summary>
    Sub flex_lcd_dialog_0()
        If Formccscflexlcd.TabControl1.SelectedIndex = 0 Then
            Formccscflexlcd.SaveFileDialog1.FileName = "flex_lcd.c"
            Formccscflexlcd.SaveFileDialog1.InitialDirectory = Application.StartupPath
            Formccscflexlcd.SaveFileDialog1.Title = "flex_lcd.c Dosyasını Kaydet"
            Formccscflexlcd.SaveFileDialog1.Filter = "C File (*.c)|*.c"
            ' Cancelling the dialog leaves the file system untouched; only OK continues to the
            ' write.
            If Formccscflexlcd.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If Not (Formccscflexlcd.SaveFileDialog1.FileName = "") Then
                    ' OpenMode.Output creates the file or overwrites an existing one, and file
                    ' number 1 is fixed, so this throws if number 1 is already open elsewhere in
                    ' the program.
                    FileOpen(1, Formccscflexlcd.SaveFileDialog1.FileName, OpenMode.Output)
                    ' PrintLine adds a line terminator after the resource text, so the saved file
                    ' ends with one more newline than the resource itself holds.
                    PrintLine(1, My.Resources.Resource1.flex_lcd_2x16)
                    FileClose(1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as flex_lcd_dialog_0, but for tab 1, writing flex_lcd_4x20 under its own default
    ''' name.
    ''' </summary>
    Sub flex_lcd_dialog_1()
        If Formccscflexlcd.TabControl1.SelectedIndex = 1 Then
            Formccscflexlcd.SaveFileDialog1.FileName = "flex_lcd_4x20.c"
            Formccscflexlcd.SaveFileDialog1.InitialDirectory = Application.StartupPath
            Formccscflexlcd.SaveFileDialog1.Title = "flex_lcd_4x20.c Dosyasını Kaydet"
            Formccscflexlcd.SaveFileDialog1.Filter = "C File (*.c)|*.c"
            If Formccscflexlcd.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If Not (Formccscflexlcd.SaveFileDialog1.FileName = "") Then
                    FileOpen(1, Formccscflexlcd.SaveFileDialog1.FileName, OpenMode.Output)
                    PrintLine(1, My.Resources.Resource1.flex_lcd_4x20)
                    FileClose(1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tab 2 writes lcd_ornek_2x16, proposing a different default name from the tab 0 file.
    ''' </summary>
    Sub flex_lcd_dialog_2()
        If Formccscflexlcd.TabControl1.SelectedIndex = 2 Then
            Formccscflexlcd.SaveFileDialog1.FileName = "2x16_ornek_lcd_uygulamasi.c"
            Formccscflexlcd.SaveFileDialog1.InitialDirectory = Application.StartupPath
            Formccscflexlcd.SaveFileDialog1.Title = "2x16_ornek_lcd_uygulamasi.c Dosyasını Kaydet"
            Formccscflexlcd.SaveFileDialog1.Filter = "C File (*.c)|*.c"
            If Formccscflexlcd.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If Not (Formccscflexlcd.SaveFileDialog1.FileName = "") Then
                    FileOpen(1, Formccscflexlcd.SaveFileDialog1.FileName, OpenMode.Output)
                    PrintLine(1, My.Resources.Resource1.lcd_ornek_2x16)
                    FileClose(1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tab 3 writes lcd_ornek_4x20; with SelectedIndex above 3, none of the four routines does
    ''' anything.
    ''' </summary>
    Sub flex_lcd_dialog_3()
        If Formccscflexlcd.TabControl1.SelectedIndex = 3 Then
            Formccscflexlcd.SaveFileDialog1.FileName = "4x20_ornek_lcd_uygulamasi.c"
            Formccscflexlcd.SaveFileDialog1.InitialDirectory = Application.StartupPath
            Formccscflexlcd.SaveFileDialog1.Title = "4x20_ornek_lcd_uygulamasi.c Dosyasını Kaydet"
            Formccscflexlcd.SaveFileDialog1.Filter = "C File (*.c)|*.c"
            If Formccscflexlcd.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If Not (Formccscflexlcd.SaveFileDialog1.FileName = "") Then
                    FileOpen(1, Formccscflexlcd.SaveFileDialog1.FileName, OpenMode.Output)
                    PrintLine(1, My.Resources.Resource1.lcd_ornek_4x20)
                    FileClose(1)
                End If
            End If
        End If
    End Sub

End Module
