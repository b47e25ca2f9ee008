' Handles clicks on a grid of dot controls, where each click turns one dot on or off and keeps a
' matching per-column sum in sutun7 to sutun12. The handlers use each control's RightToLeft
' property as the on/off flag: No is read as off and Yes as on. Turning a dot on shows the
' dotaktif10 image and adds the dot's weight (1, 2, 4 up to 128) to its column sum. Turning it off
' shows dotpasif10 and subtracts the same weight. Every handler then calls yaz after the sum has
' changed, so yaz always reads the new value.
Partial Public Class Form_dotmatris_8x16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles the weight-1 dot of sutun7, the lowest bit. Example: with sutun7 at 132 (the 4 and
    ''' 128 dots lit), one click gives 133, and a second click returns it to 132.
    ''' </summary>
    Friend Sub yedi0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi0.Click
        ' RightToLeft is read here only as a stored flag. A dot whose control starts at No is
        ' treated as off, so its first click adds its weight.
        If yedi0.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            ' The image changes in the same branch as the flag, so the picture always matches the
            ' state the next click will read.
            yedi0.BackgroundImage = My.Resources.dotaktif10
            ' Adding 1 works as setting bit 0 only because the flag said this dot was off. If the
            ' flag and the sum ever disagree, the sum stops equalling the total of the lit dots.
            sutun7 = sutun7 + 1
        Else
            yedi0.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi0.BackgroundImage = My.Resources.dotpasif10
            ' Subtracting happens only when the flag says the dot was on, so the sum does not go
            ' below zero while flag and sum agree.
            sutun7 = sutun7 - 1
        End If
        ' Runs in both branches and after the sum update, so yaz sees sutun7 with this dot already
        ' counted or removed.
        yaz()
    End Sub

    ''' <summary>
    ''' Same toggle for the weight-2 dot of sutun7. From 0, lighting the 1 and 2 dots gives 3, and
    ''' turning the 2 dot off again leaves 1.
    ''' </summary>
    Friend Sub yedi2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi2.Click
        If yedi2.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi2.BackgroundImage = My.Resources.dotaktif10
            ' The weight is a power of two that no other dot in this column uses, so the sum alone
            ' tells which dots are lit.
            sutun7 = sutun7 + 2
        Else
            yedi2.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi2.BackgroundImage = My.Resources.dotpasif10
            sutun7 = sutun7 - 2
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-4 dot of sutun7. Because the weights are distinct powers of two, a sum of
    ''' 5 can only mean the 1 and 4 dots are lit.
    ''' </summary>
    Friend Sub yedi4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi4.Click
        If yedi4.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi4.BackgroundImage = My.Resources.dotaktif10
            ' Lighting 4 when the 1 and 2 dots are on takes the sum from 3 to 7.
            sutun7 = sutun7 + 4
        Else
            yedi4.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi4.BackgroundImage = My.Resources.dotpasif10
            sutun7 = sutun7 - 4
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-8 dot of sutun7. Click order does not matter: lighting 8 then 2, or 2
    ''' then 8, both leave the sum at 10.
    ''' </summary>
    Friend Sub yedi8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi8.Click
        If yedi8.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi8.BackgroundImage = My.Resources.dotaktif10
            sutun7 = sutun7 + 8
        Else
            yedi8.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi8.BackgroundImage = My.Resources.dotpasif10
            ' Turning this dot off from a sum of 10 leaves 2, the weight of the one dot still lit.
            sutun7 = sutun7 - 8
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-16 dot of sutun7. With the 1, 2, 4 and 8 dots lit the sum is 15, and
    ''' lighting this one makes 31.
    ''' </summary>
    Friend Sub yedi16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi16.Click
        If yedi16.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi16.BackgroundImage = My.Resources.dotaktif10
            sutun7 = sutun7 + 16
        Else
            yedi16.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi16.BackgroundImage = My.Resources.dotpasif10
            sutun7 = sutun7 - 16
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-32 dot of sutun7. With the five lower dots lit (31), this click raises
    ''' the sum to 63.
    ''' </summary>
    Friend Sub yedi32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi32.Click
        If yedi32.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi32.BackgroundImage = My.Resources.dotaktif10
            sutun7 = sutun7 + 32
        Else
            yedi32.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi32.BackgroundImage = My.Resources.dotpasif10
            sutun7 = sutun7 - 32
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-64 dot of sutun7. With the six lower dots lit (63), lighting it gives
    ''' 127.
    ''' </summary>
    Friend Sub yedi64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi64.Click
        If yedi64.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi64.BackgroundImage = My.Resources.dotaktif10
            sutun7 = sutun7 + 64
        Else
            yedi64.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi64.BackgroundImage = My.Resources.dotpasif10
            sutun7 = sutun7 - 64
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the top, weight-128 dot of sutun7. With all eight dots lit the sum is
    ''' 1+2+4+8+16+32+64+128 = 255, and with none lit it is 0. Those are the limits while the flags
    ''' and the sum stay in step.
    ''' </summary>
    Friend Sub yedi128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yedi128.Click
        If yedi128.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            yedi128.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            yedi128.BackgroundImage = My.Resources.dotaktif10
            ' From 127 this gives 255, the largest value the column's eight dots can produce.
            sutun7 = sutun7 + 128
        Else
            yedi128.RightToLeft = System.Windows.Forms.RightToLeft.No
            yedi128.BackgroundImage = My.Resources.dotpasif10
            sutun7 = sutun7 - 128
        End If
        ' yaz is called even when a click only removes a dot, so a change in either direction
        ' reaches it.
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-1 dot of sutun8. The sutun8 handlers change only sutun8 and their own
    ''' control, so each column's sum moves independently of sutun7.
    ''' </summary>
    Friend Sub sekiz0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz0.Click
        If sekiz0.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz0.BackgroundImage = My.Resources.dotaktif10
            ' Lighting this dot with only the 128 dot of sutun8 on gives 129.
            sutun8 = sutun8 + 1
        Else
            sekiz0.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz0.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 1
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-2 dot of sutun8. It adds or removes 2 depending on this control's flag
    ''' alone, without looking at the other dots.
    ''' </summary>
    Friend Sub sekiz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz2.Click
        If sekiz2.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz2.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 2
        Else
            sekiz2.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz2.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 2
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-4 dot of sutun8. With the 1 and 2 dots lit (3), lighting it gives 7, and
    ''' clearing it again gives 3.
    ''' </summary>
    Friend Sub sekiz4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz4.Click
        If sekiz4.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz4.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 4
        Else
            sekiz4.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz4.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 4
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-8 dot of sutun8. Each on/off pair of clicks leaves the sum where it
    ''' started.
    ''' </summary>
    Friend Sub sekiz8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz8.Click
        If sekiz8.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz8.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 8
        Else
            sekiz8.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz8.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 8
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-16 dot of sutun8. If the 16 and 1 dots are lit the sum is 17; turning
    ''' this one off leaves 1.
    ''' </summary>
    Friend Sub sekiz16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz16.Click
        If sekiz16.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz16.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 16
        Else
            sekiz16.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz16.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 16
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-32 dot of sutun8. Its image and flag change together, exactly as in every
    ''' other handler.
    ''' </summary>
    Friend Sub sekiz32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz32.Click
        If sekiz32.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz32.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 32
        Else
            sekiz32.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz32.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 32
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-64 dot of sutun8. Lighting it alone from an empty column makes the sum
    ''' 64.
    ''' </summary>
    Friend Sub sekiz64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz64.Click
        If sekiz64.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz64.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 64
        Else
            sekiz64.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz64.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 64
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-128 dot of sutun8. Only this dot can add 128 to the column, so any sum of
    ''' 128 or more means it is lit, as long as flag and sum agree.
    ''' </summary>
    Friend Sub sekiz128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sekiz128.Click
        If sekiz128.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            sekiz128.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            sekiz128.BackgroundImage = My.Resources.dotaktif10
            sutun8 = sutun8 + 128
        Else
            sekiz128.RightToLeft = System.Windows.Forms.RightToLeft.No
            sekiz128.BackgroundImage = My.Resources.dotpasif10
            sutun8 = sutun8 - 128
        End If
        ' As in every handler, yaz comes last, so it reads the finished sutun8 value.
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-1 dot of sutun9. It follows the same flag, image, sum and yaz order as
    ''' the sutun7 and sutun8 handlers.
    ''' </summary>
    Friend Sub dokuz0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz0.Click
        If dokuz0.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz0.BackgroundImage = My.Resources.dotaktif10
            ' From a sum of 6 (the 2 and 4 dots lit), this click gives 7.
            sutun9 = sutun9 + 1
        Else
            dokuz0.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz0.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 1
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-2 dot of sutun9. A sum of 2 means this dot is the only one lit in the
    ''' column.
    ''' </summary>
    Friend Sub dokuz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz2.Click
        If dokuz2.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz2.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 2
        Else
            dokuz2.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz2.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 2
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-4 dot of sutun9. With 4 and 64 lit the sum is 68; turning 4 off leaves
    ''' 64.
    ''' </summary>
    Friend Sub dokuz4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz4.Click
        If dokuz4.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz4.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 4
        Else
            dokuz4.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz4.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 4
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-8 dot of sutun9. It only adds when the flag is No, which keeps the dot
    ''' from being counted twice when clicked twice in a row.
    ''' </summary>
    Friend Sub dokuz8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz8.Click
        If dokuz8.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz8.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 8
        Else
            dokuz8.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz8.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 8
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-16 dot of sutun9. Lighting the 16 and 1 dots gives 17.
    ''' </summary>
    Friend Sub dokuz16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz16.Click
        If dokuz16.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz16.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 16
        Else
            dokuz16.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz16.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 16
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-32 dot of sutun9. With the 32 dot lit and every other dot off, the sum is
    ''' 32.
    ''' </summary>
    Friend Sub dokuz32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz32.Click
        If dokuz32.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz32.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 32
        Else
            dokuz32.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz32.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 32
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-64 dot of sutun9. From 255, turning it off gives 191.
    ''' </summary>
    Friend Sub dokuz64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz64.Click
        If dokuz64.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz64.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 64
        Else
            dokuz64.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz64.BackgroundImage = My.Resources.dotpasif10
            sutun9 = sutun9 - 64
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-128 dot of sutun9, the top bit. Lighting only this and the weight-1 dot
    ''' gives 129.
    ''' </summary>
    Friend Sub dokuz128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dokuz128.Click
        If dokuz128.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            dokuz128.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            dokuz128.BackgroundImage = My.Resources.dotaktif10
            sutun9 = sutun9 + 128
        Else
            dokuz128.RightToLeft = System.Windows.Forms.RightToLeft.No
            dokuz128.BackgroundImage = My.Resources.dotpasif10
            ' From 255, turning the top dot off gives 127.
            sutun9 = sutun9 - 128
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-1 dot of sutun10. The sutun10 handlers change only sutun10 and their own
    ''' controls.
    ''' </summary>
    Friend Sub on0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on0.Click
        If on0.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on0.BackgroundImage = My.Resources.dotaktif10
            ' From 254 (every dot but this one lit), lighting it gives 255.
            sutun10 = sutun10 + 1
        Else
            on0.RightToLeft = System.Windows.Forms.RightToLeft.No
            on0.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 1
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-2 dot of sutun10. With the 2 and 8 dots lit the sum is 10.
    ''' </summary>
    Friend Sub on2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on2.Click
        If on2.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on2.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 2
        Else
            on2.RightToLeft = System.Windows.Forms.RightToLeft.No
            on2.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 2
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-4 dot of sutun10. Clicking it on and then off leaves the sum unchanged.
    ''' </summary>
    Friend Sub on4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on4.Click
        If on4.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on4.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 4
        Else
            on4.RightToLeft = System.Windows.Forms.RightToLeft.No
            on4.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 4
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-8 dot of sutun10. With 1, 2, 4 and 8 lit the sum is 15, the full lower
    ''' half of the column.
    ''' </summary>
    Friend Sub on8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on8.Click
        If on8.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on8.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 8
        Else
            on8.RightToLeft = System.Windows.Forms.RightToLeft.No
            on8.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 8
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-16 dot of sutun10. From 15, lighting it gives 31.
    ''' </summary>
    Friend Sub on16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on16.Click
        If on16.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on16.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 16
        Else
            on16.RightToLeft = System.Windows.Forms.RightToLeft.No
            on16.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 16
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-32 dot of sutun10. From a sum of 48 (the 16 and 32 dots lit), turning it
    ''' off leaves 16.
    ''' </summary>
    Friend Sub on32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on32.Click
        If on32.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on32.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 32
        Else
            on32.RightToLeft = System.Windows.Forms.RightToLeft.No
            on32.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 32
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-64 dot of sutun10. The RightToLeft flag decides between adding and
    ''' subtracting 64, and the image always follows that same flag.
    ''' </summary>
    Friend Sub on64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on64.Click
        If on64.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on64.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 64
        Else
            on64.RightToLeft = System.Windows.Forms.RightToLeft.No
            on64.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 64
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-128 dot of sutun10. With the 128 and 64 dots lit the sum is 192; clearing
    ''' 128 leaves 64.
    ''' </summary>
    Friend Sub on128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles on128.Click
        If on128.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            on128.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            on128.BackgroundImage = My.Resources.dotaktif10
            sutun10 = sutun10 + 128
        Else
            on128.RightToLeft = System.Windows.Forms.RightToLeft.No
            on128.BackgroundImage = My.Resources.dotpasif10
            sutun10 = sutun10 - 128
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-1 dot of sutun11. It uses the same on/off pattern, so sutun11 is the
    ''' total of its lit dots' weights as long as each flag and the sum started in agreement.
    ''' </summary>
    Friend Sub onbir0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir0.Click
        If onbir0.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir0.BackgroundImage = My.Resources.dotaktif10
            ' From 2 (only the weight-2 dot lit), this click gives 3.
            sutun11 = sutun11 + 1
        Else
            onbir0.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir0.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 1
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-2 dot of sutun11. With the 2 and 32 dots lit the sum is 34.
    ''' </summary>
    Friend Sub onbir2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir2.Click
        If onbir2.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir2.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 2
        Else
            onbir2.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir2.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 2
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-4 dot of sutun11. Turning it off from 5 leaves 1.
    ''' </summary>
    Friend Sub onbir4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir4.Click
        If onbir4.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir4.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 4
        Else
            onbir4.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir4.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 4
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-8 dot of sutun11. With the 8 and 128 dots lit the sum is 136.
    ''' </summary>
    Friend Sub onbir8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir8.Click
        If onbir8.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir8.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 8
        Else
            onbir8.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir8.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 8
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-16 dot of sutun11. From 0, lighting it alone gives 16.
    ''' </summary>
    Friend Sub onbir16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir16.Click
        If onbir16.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir16.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 16
        Else
            onbir16.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir16.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 16
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-32 dot of sutun11. From 96 (the 32 and 64 dots lit), turning it off gives
    ''' 64.
    ''' </summary>
    Friend Sub onbir32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir32.Click
        If onbir32.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir32.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 32
        Else
            onbir32.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir32.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 32
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-64 dot of sutun11. From 127, turning it off leaves 63.
    ''' </summary>
    Friend Sub onbir64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir64.Click
        If onbir64.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir64.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 64
        Else
            onbir64.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir64.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 64
        End If
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-128 dot of sutun11. From 127, lighting it gives 255, the column's full
    ''' value.
    ''' </summary>
    Friend Sub onbir128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onbir128.Click
        If onbir128.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            onbir128.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            onbir128.BackgroundImage = My.Resources.dotaktif10
            sutun11 = sutun11 + 128
        Else
            onbir128.RightToLeft = System.Windows.Forms.RightToLeft.No
            onbir128.BackgroundImage = My.Resources.dotpasif10
            sutun11 = sutun11 - 128
        End If
        ' yaz runs after the top-bit update as well, so every change to the column reaches it.
        yaz()
    End Sub

    ''' <summary>
    ''' Toggles the weight-1 dot of sutun12. It is the only handler among these that changes
    ''' sutun12, and it adds or removes 1 with the same flag-and-image pattern.
    ''' </summary>
    Friend Sub oniki0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oniki0.Click
        If oniki0.RightToLeft = System.Windows.Forms.RightToLeft.No Then
            oniki0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            oniki0.BackgroundImage = My.Resources.dotaktif10
            ' From an even sum such as 40, lighting this dot makes it odd (41). The lowest bit of
            ' sutun12 therefore shows this dot's state.
            sutun12 = sutun12 + 1
        Else
            oniki0.RightToLeft = System.Windows.Forms.RightToLeft.No
            oniki0.BackgroundImage = My.Resources.dotpasif10
            sutun12 = sutun12 - 1
        End If
        ' Like every handler, it ends with yaz so the new sutun12 value is used right away.
        yaz()
    End Sub

End Class
