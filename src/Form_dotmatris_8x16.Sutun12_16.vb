Partial Public Class Form_dotmatris_8x16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles one dot of the column held in sutun12 and moves that column's code by the dot's
    ''' weight, 2 here. All dot handlers below follow this pattern and differ only in column
    ''' variable and weight.
    ''' </summary>
    Friend Sub oniki2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki2.Click
        ' RightToLeft is not used for text direction here. It stores whether this dot is lit, with
        ' Yes meaning on. The flag, the image and the column sum must change together, or the
        ' column value drifts away from what the grid shows.
        If oniki2.RightToLeft = RightToLeft.No Then
            ' Lighting oniki2, then oniki4 and so on up to oniki128, starting from a column of 0,
            ' gives 2, 6, 14, 30, 62, 126 and 254 in turn.
            oniki2.RightToLeft = RightToLeft.Yes
            ' Nothing here reads the image back; the RightToLeft flag alone decides the next
            ' branch, and the image only shows the state.
            oniki2.BackgroundImage = My.Resources.dotaktif10
            ' Each dot in a column carries one bit weight from 1 to 128, so the column value is
            ' the sum of its lit dots and stays within 0 to 255. Example: dots 1, 4 and 128 lit
            ' give 133, or 85 in hex; turning dot 4 off then gives 129.
            sutun12 = sutun12 + 2
        Else
            oniki2.RightToLeft = RightToLeft.No
            oniki2.BackgroundImage = My.Resources.dotpasif10
            ' Subtracting the same weight that was added returns the column to its earlier value,
            ' so clicking a dot twice leaves the code unchanged.
            sutun12 = sutun12 - 2
        End If
        ' Every toggle ends with yaz(), so it runs after each single dot change with the column
        ' values already updated.
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 4. Example: with only dot 2 lit, sutun12 is 2, lighting this dot gives 6, and a
    ''' second click brings it back to 2.
    ''' </summary>
    Friend Sub oniki4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki4.Click
        If oniki4.RightToLeft = RightToLeft.No Then
            oniki4.RightToLeft = RightToLeft.Yes
            oniki4.BackgroundImage = My.Resources.dotaktif10
            sutun12 = sutun12 + 4
        Else
            oniki4.RightToLeft = RightToLeft.No
            oniki4.BackgroundImage = My.Resources.dotpasif10
            sutun12 = sutun12 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 8. Example: with dots 2 and 4 lit the column is 6, and lighting this dot gives 14, E
    ''' in hex.
    ''' </summary>
    Friend Sub oniki8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki8.Click
        If oniki8.RightToLeft = RightToLeft.No Then
            oniki8.RightToLeft = RightToLeft.Yes
            oniki8.BackgroundImage = My.Resources.dotaktif10
            sutun12 = sutun12 + 8
        Else
            oniki8.RightToLeft = RightToLeft.No
            oniki8.BackgroundImage = My.Resources.dotpasif10
            sutun12 = sutun12 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 16 is the first weight that lands in the second hex digit. Example: 14 (E) plus 16
    ''' gives 30 (1E).
    ''' </summary>
    Friend Sub oniki16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki16.Click
        If oniki16.RightToLeft = RightToLeft.No Then
            oniki16.RightToLeft = RightToLeft.Yes
            oniki16.BackgroundImage = My.Resources.dotaktif10
            sutun12 = sutun12 + 16
        Else
            oniki16.RightToLeft = RightToLeft.No
            oniki16.BackgroundImage = My.Resources.dotpasif10
            sutun12 = sutun12 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 32. Example: from 30 (1E), lighting this dot gives 62, 3E in hex.
    ''' </summary>
    Friend Sub oniki32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki32.Click
        If oniki32.RightToLeft = RightToLeft.No Then
            oniki32.RightToLeft = RightToLeft.Yes
            oniki32.BackgroundImage = My.Resources.dotaktif10
            sutun12 = sutun12 + 32
        Else
            oniki32.RightToLeft = RightToLeft.No
            oniki32.BackgroundImage = My.Resources.dotpasif10
            sutun12 = sutun12 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 64. Example: from 62 (3E), lighting this dot gives 126, 7E in hex.
    ''' </summary>
    Friend Sub oniki64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki64.Click
        If oniki64.RightToLeft = RightToLeft.No Then
            oniki64.RightToLeft = RightToLeft.Yes
            oniki64.BackgroundImage = My.Resources.dotaktif10
            sutun12 = sutun12 + 64
        Else
            oniki64.RightToLeft = RightToLeft.No
            oniki64.BackgroundImage = My.Resources.dotpasif10
            sutun12 = sutun12 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 128, the top bit of the column. Example: from 126 (7E), lighting this dot gives 254,
    ''' FE in hex.
    ''' </summary>
    Friend Sub oniki128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki128.Click
        If oniki128.RightToLeft = RightToLeft.No Then
            oniki128.RightToLeft = RightToLeft.Yes
            oniki128.BackgroundImage = My.Resources.dotaktif10
            sutun12 = sutun12 + 128
        Else
            oniki128.RightToLeft = RightToLeft.No
            oniki128.BackgroundImage = My.Resources.dotpasif10
            ' Turning this dot off subtracts the top bit: 254 becomes 126, and 128 becomes 0.
            sutun12 = sutun12 - 128
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle pattern, feeding sutun13.
    ''' </summary>
    Friend Sub onuc0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc0.Click
        ' Starting sutun13 at 0, lighting onuc0, then onuc2 and so on up to onuc128 in turn gives
        ' 1, 3, 7, 15, 31, 63, 127 and 255.
        If onuc0.RightToLeft = RightToLeft.No Then
            onuc0.RightToLeft = RightToLeft.Yes
            onuc0.BackgroundImage = My.Resources.dotaktif10
            ' The dot with suffix 0 carries weight 1, the lowest bit of the column, not weight 0.
            sutun13 = sutun13 + 1
        Else
            onuc0.RightToLeft = RightToLeft.No
            onuc0.BackgroundImage = My.Resources.dotpasif10
            ' Turning this dot off from 1 gives 0; from 255 it gives 254.
            sutun13 = sutun13 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 2. Example: from 1, lighting this dot gives 3.
    ''' </summary>
    Friend Sub onuc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc2.Click
        If onuc2.RightToLeft = RightToLeft.No Then
            onuc2.RightToLeft = RightToLeft.Yes
            onuc2.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 2
        Else
            onuc2.RightToLeft = RightToLeft.No
            onuc2.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 4. Example: from 3, lighting this dot gives 7.
    ''' </summary>
    Friend Sub onuc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc4.Click
        If onuc4.RightToLeft = RightToLeft.No Then
            onuc4.RightToLeft = RightToLeft.Yes
            onuc4.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 4
        Else
            onuc4.RightToLeft = RightToLeft.No
            onuc4.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 8. Example: from 7, lighting this dot gives 15, F in hex, which fills the low hex
    ''' digit.
    ''' </summary>
    Friend Sub onuc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc8.Click
        If onuc8.RightToLeft = RightToLeft.No Then
            onuc8.RightToLeft = RightToLeft.Yes
            onuc8.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 8
        Else
            onuc8.RightToLeft = RightToLeft.No
            onuc8.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 16. Example: from 15 (F), lighting this dot gives 31, 1F in hex.
    ''' </summary>
    Friend Sub onuc16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc16.Click
        If onuc16.RightToLeft = RightToLeft.No Then
            onuc16.RightToLeft = RightToLeft.Yes
            onuc16.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 16
        Else
            onuc16.RightToLeft = RightToLeft.No
            onuc16.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 32. Example: from 31 (1F), lighting this dot gives 63, 3F in hex.
    ''' </summary>
    Friend Sub onuc32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc32.Click
        If onuc32.RightToLeft = RightToLeft.No Then
            onuc32.RightToLeft = RightToLeft.Yes
            onuc32.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 32
        Else
            onuc32.RightToLeft = RightToLeft.No
            onuc32.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 64. Example: from 63 (3F), lighting this dot gives 127, 7F in hex.
    ''' </summary>
    Friend Sub onuc64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc64.Click
        If onuc64.RightToLeft = RightToLeft.No Then
            onuc64.RightToLeft = RightToLeft.Yes
            onuc64.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 64
        Else
            onuc64.RightToLeft = RightToLeft.No
            onuc64.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 128. Example: from 127 (7F), lighting this dot gives 255, FF in hex, with all eight
    ''' dots of sutun13 lit; turning it off again gives 127.
    ''' </summary>
    Friend Sub onuc128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onuc128.Click
        If onuc128.RightToLeft = RightToLeft.No Then
            onuc128.RightToLeft = RightToLeft.Yes
            onuc128.BackgroundImage = My.Resources.dotaktif10
            sutun13 = sutun13 + 128
        Else
            onuc128.RightToLeft = RightToLeft.No
            onuc128.BackgroundImage = My.Resources.dotpasif10
            sutun13 = sutun13 - 128
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle pattern, feeding sutun14.
    ''' </summary>
    Friend Sub ondort0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort0.Click
        ' Weight 1 of sutun14. Example: with dots 4 and 16 lit the column is 20, and lighting this
        ' dot gives 21, 15 in hex.
        If ondort0.RightToLeft = RightToLeft.No Then
            ondort0.RightToLeft = RightToLeft.Yes
            ondort0.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 1
        Else
            ondort0.RightToLeft = RightToLeft.No
            ondort0.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 2. Example: from 85 (dots 1, 4, 16 and 64 lit, 55 in hex), lighting this dot gives
    ''' 87, 57 in hex.
    ''' </summary>
    Friend Sub ondort2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort2.Click
        If ondort2.RightToLeft = RightToLeft.No Then
            ondort2.RightToLeft = RightToLeft.Yes
            ondort2.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 2
        Else
            ondort2.RightToLeft = RightToLeft.No
            ondort2.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 4. Example: from 1, lighting this dot gives 5, and clearing it from 5 gives 1 again.
    ''' </summary>
    Friend Sub ondort4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort4.Click
        If ondort4.RightToLeft = RightToLeft.No Then
            ondort4.RightToLeft = RightToLeft.Yes
            ondort4.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 4
        Else
            ondort4.RightToLeft = RightToLeft.No
            ondort4.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 8. Example: from 7 (dots 1, 2 and 4 lit), lighting this dot gives 15, F in hex.
    ''' </summary>
    Friend Sub ondort8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort8.Click
        If ondort8.RightToLeft = RightToLeft.No Then
            ondort8.RightToLeft = RightToLeft.Yes
            ondort8.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 8
        Else
            ondort8.RightToLeft = RightToLeft.No
            ondort8.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 16. Example: from 15 (F), lighting this dot gives 31 (1F), so the second hex digit
    ''' changes while the first stays F.
    ''' </summary>
    Friend Sub ondort16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort16.Click
        If ondort16.RightToLeft = RightToLeft.No Then
            ondort16.RightToLeft = RightToLeft.Yes
            ondort16.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 16
        Else
            ondort16.RightToLeft = RightToLeft.No
            ondort16.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 32. Example: from 16, lighting this dot gives 48, 30 in hex.
    ''' </summary>
    Friend Sub ondort32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort32.Click
        If ondort32.RightToLeft = RightToLeft.No Then
            ondort32.RightToLeft = RightToLeft.Yes
            ondort32.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 32
        Else
            ondort32.RightToLeft = RightToLeft.No
            ondort32.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 64. Example: from 21 (15 in hex), lighting this dot gives 85, 55 in hex.
    ''' </summary>
    Friend Sub ondort64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort64.Click
        If ondort64.RightToLeft = RightToLeft.No Then
            ondort64.RightToLeft = RightToLeft.Yes
            ondort64.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 64
        Else
            ondort64.RightToLeft = RightToLeft.No
            ondort64.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 128. Example: from 85 (55), lighting this dot gives 213, D5 in hex.
    ''' </summary>
    Friend Sub ondort128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ondort128.Click
        If ondort128.RightToLeft = RightToLeft.No Then
            ondort128.RightToLeft = RightToLeft.Yes
            ondort128.BackgroundImage = My.Resources.dotaktif10
            sutun14 = sutun14 + 128
        Else
            ondort128.RightToLeft = RightToLeft.No
            ondort128.BackgroundImage = My.Resources.dotpasif10
            sutun14 = sutun14 - 128
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle pattern, feeding sutun15.
    ''' </summary>
    Friend Sub onbes0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes0.Click
        ' Weight 1 of sutun15. The handlers of this column are traced here turning dots off: from
        ' 255 (FF), clearing this dot gives 254, FE in hex.
        If onbes0.RightToLeft = RightToLeft.No Then
            onbes0.RightToLeft = RightToLeft.Yes
            onbes0.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 1
        Else
            onbes0.RightToLeft = RightToLeft.No
            onbes0.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 2. Example: from 254 (FE), turning this dot off gives 252, FC in hex.
    ''' </summary>
    Friend Sub onbes2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes2.Click
        If onbes2.RightToLeft = RightToLeft.No Then
            onbes2.RightToLeft = RightToLeft.Yes
            onbes2.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 2
        Else
            onbes2.RightToLeft = RightToLeft.No
            onbes2.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 4. Example: from 252 (FC), turning this dot off gives 248, F8 in hex.
    ''' </summary>
    Friend Sub onbes4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes4.Click
        If onbes4.RightToLeft = RightToLeft.No Then
            onbes4.RightToLeft = RightToLeft.Yes
            onbes4.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 4
        Else
            onbes4.RightToLeft = RightToLeft.No
            onbes4.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 8. Example: from 248 (F8), turning this dot off gives 240, F0 in hex, with the low
    ''' hex digit now empty.
    ''' </summary>
    Friend Sub onbes8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes8.Click
        If onbes8.RightToLeft = RightToLeft.No Then
            onbes8.RightToLeft = RightToLeft.Yes
            onbes8.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 8
        Else
            onbes8.RightToLeft = RightToLeft.No
            onbes8.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 16. Example: from 240 (F0), turning this dot off gives 224, E0 in hex.
    ''' </summary>
    Friend Sub onbes16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes16.Click
        If onbes16.RightToLeft = RightToLeft.No Then
            onbes16.RightToLeft = RightToLeft.Yes
            onbes16.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 16
        Else
            onbes16.RightToLeft = RightToLeft.No
            onbes16.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 32. Example: from 224 (E0), turning this dot off gives 192, C0 in hex.
    ''' </summary>
    Friend Sub onbes32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes32.Click
        If onbes32.RightToLeft = RightToLeft.No Then
            onbes32.RightToLeft = RightToLeft.Yes
            onbes32.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 32
        Else
            onbes32.RightToLeft = RightToLeft.No
            onbes32.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 64. Example: from 192 (C0), turning this dot off gives 128, 80 in hex.
    ''' </summary>
    Friend Sub onbes64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes64.Click
        If onbes64.RightToLeft = RightToLeft.No Then
            onbes64.RightToLeft = RightToLeft.Yes
            onbes64.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 64
        Else
            onbes64.RightToLeft = RightToLeft.No
            onbes64.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 128. Example: from 128 (80), turning this last dot off returns sutun15 to 0.
    ''' </summary>
    Friend Sub onbes128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbes128.Click
        If onbes128.RightToLeft = RightToLeft.No Then
            onbes128.RightToLeft = RightToLeft.Yes
            onbes128.BackgroundImage = My.Resources.dotaktif10
            sutun15 = sutun15 + 128
        Else
            onbes128.RightToLeft = RightToLeft.No
            onbes128.BackgroundImage = My.Resources.dotpasif10
            sutun15 = sutun15 - 128
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle pattern, feeding sutun16.
    ''' </summary>
    Friend Sub onalti0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti0.Click
        ' Weight 1 of sutun16. These examples start from 170 (AA), with dots 2, 8, 32 and 128 lit;
        ' lighting this dot gives 171, AB in hex.
        If onalti0.RightToLeft = RightToLeft.No Then
            onalti0.RightToLeft = RightToLeft.Yes
            onalti0.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 1
        Else
            onalti0.RightToLeft = RightToLeft.No
            onalti0.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 2. Example: from 170 (AA), where this dot is lit, a click turns it off and gives 168,
    ''' A8 in hex.
    ''' </summary>
    Friend Sub onalti2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti2.Click
        If onalti2.RightToLeft = RightToLeft.No Then
            onalti2.RightToLeft = RightToLeft.Yes
            onalti2.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 2
        Else
            onalti2.RightToLeft = RightToLeft.No
            onalti2.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 4. Example: from 170 (AA), lighting this dot gives 174, AE in hex.
    ''' </summary>
    Friend Sub onalti4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti4.Click
        If onalti4.RightToLeft = RightToLeft.No Then
            onalti4.RightToLeft = RightToLeft.Yes
            onalti4.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 4
        Else
            onalti4.RightToLeft = RightToLeft.No
            onalti4.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 8. Example: from 170 (AA), where this dot is lit, a click turns it off and gives 162,
    ''' A2 in hex.
    ''' </summary>
    Friend Sub onalti8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti8.Click
        If onalti8.RightToLeft = RightToLeft.No Then
            onalti8.RightToLeft = RightToLeft.Yes
            onalti8.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 8
        Else
            onalti8.RightToLeft = RightToLeft.No
            onalti8.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 16. Example: from 170 (AA), lighting this dot gives 186, BA in hex.
    ''' </summary>
    Friend Sub onalti16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti16.Click
        If onalti16.RightToLeft = RightToLeft.No Then
            onalti16.RightToLeft = RightToLeft.Yes
            onalti16.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 16
        Else
            onalti16.RightToLeft = RightToLeft.No
            onalti16.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 32. Example: from 170 (AA), where this dot is lit, a click turns it off and gives
    ''' 138, 8A in hex.
    ''' </summary>
    Friend Sub onalti32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti32.Click
        If onalti32.RightToLeft = RightToLeft.No Then
            onalti32.RightToLeft = RightToLeft.Yes
            onalti32.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 32
        Else
            onalti32.RightToLeft = RightToLeft.No
            onalti32.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 64. Example: from 170 (AA), lighting this dot gives 234, EA in hex.
    ''' </summary>
    Friend Sub onalti64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti64.Click
        If onalti64.RightToLeft = RightToLeft.No Then
            onalti64.RightToLeft = RightToLeft.Yes
            onalti64.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 64
        Else
            onalti64.RightToLeft = RightToLeft.No
            onalti64.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Weight 128. Example: from 170 (AA), where this dot is lit, a click turns it off and gives
    ''' 42, 2A in hex.
    ''' </summary>
    Friend Sub onalti128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onalti128.Click
        If onalti128.RightToLeft = RightToLeft.No Then
            onalti128.RightToLeft = RightToLeft.Yes
            onalti128.BackgroundImage = My.Resources.dotaktif10
            sutun16 = sutun16 + 128
        Else
            onalti128.RightToLeft = RightToLeft.No
            onalti128.BackgroundImage = My.Resources.dotpasif10
            sutun16 = sutun16 - 128
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' Closing this window sets the main form back to normal window state before this form is
    ''' disposed.
    ''' </summary>
    Private Sub Form_dotmatris_8x16_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Restoring Form1 comes before Dispose, while this form can still reach it. Form1 reopens
        ' this window through its default instance, which is created again once disposed.
        Form1.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub
    Private Sub Form_dotmatris_8x16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Running yaz() on load builds the output from the starting column values before any dot
        ' is clicked.
        yaz()
    End Sub
    Private Sub butontemizle_8x16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butontemizle_8x16.Click
        ' Clearing runs two routines in this order: the dot grid first, then temizle().
        dot_8x16_temizle()
        temizle()
    End Sub
    Private Sub butonkarart_8x16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butonkarart_8x16.Click
        ' Filling uses the same two-step order as clearing: the dot grid first, then karart().
        dot_8x16_karart()
        karart()
    End Sub
    Private Sub butontersle_8x16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butontersle_8x16.Click
        ' Invert runs only the grid routine, with no second call as clear and fill have.
        dot_8x16_tersle()
    End Sub
    ''' <summary>
    ''' Copies whatever the decimal box holds at the moment of the click.
    ''' </summary>
    Private Sub Button_decimal_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_decimal_kopyala.Click
        ' Clipboard.SetText throws ArgumentNullException when the text is empty. Copying an empty
        ' box therefore raises an error after the clipboard has already been cleared.
        Clipboard.Clear()
        Clipboard.SetText(TextBox_8x16_dec.Text)
    End Sub
    Private Sub Button_hex_kopyala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_hex_kopyala.Click
        ' The same empty-text rule applies to the hex box.
        Clipboard.Clear()
        Clipboard.SetText(TextBox_8x16_hex.Text)
    End Sub
    ''' <summary>
    ''' The message box is modal, shows the information icon and takes this window's caption as its
    ''' title; no column value changes.
    ''' </summary>
    Private Sub BilgiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BilgiToolStripMenuItem.Click
        ' The message says these codes are for dot-matrix displays whose columns are common
        ' cathode. It tells the user that common-anode displays need the codes shown after
        ' clicking "Hepsini Tersle", in double quotes.
        MsgBox("Buradaki kodlar sütunları Ortak Katotlu olan DotMatrix displayler içindir. " + vbCrLf + "Ortak Anotlu display için gerekli kodları " + ControlChars.Quote + "Hepsini Tersle" + ControlChars.Quote + " butonuna tıklayarak görebilirsiniz.", MsgBoxStyle.Information, Me.Text)
    End Sub
End Class
