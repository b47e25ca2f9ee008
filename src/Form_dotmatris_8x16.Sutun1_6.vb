' Turns a grid of clickable dot controls into per-column byte values. Clicking a dot toggles it
' between an active and an inactive look and adds or subtracts its fixed power-of-two weight in
' one of the column totals, sutun1 through sutun6. Each dot's on/off state is stored in its
' RightToLeft property, with No meaning off and Yes meaning on. A total changes only together with
' a flip of that flag, so it stays equal to the sum of its lit dots' weights, provided it matched
' them before the click. Each handler ends by calling yaz after the flag, image and total are all
' updated, so yaz sees the new value.
Partial Public Class Form_dotmatris_8x16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking bir64 flips that dot and moves sutun1 by 64 in the matching direction. A second
    ''' click exactly undoes the first, so an even number of clicks leaves sutun1 where it was.
    ''' </summary>
    Friend Sub bir64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir64.Click
        ' RightToLeft is read here only as the stored on/off flag, not for layout. If other code
        ' changes it without adjusting sutun1, the next click adds or subtracts the wrong way and
        ' the total drifts from the lit dots.
        If bir64.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir64.RightToLeft = Windows.Forms.RightToLeft.Yes
            ' The images dotaktif10 and dotpasif10 only show the state. Nothing in these handlers
            ' reads the image back, so the flag alone decides the branch.
            bir64.BackgroundImage = My.Resources.dotaktif10
            ' Adding here acts like setting a single bit only because the No flag shows the weight
            ' is not already in the total.
            sutun1 = sutun1 + 64
        Else
            ' This branch is reached only when the flag was Yes, which means 64 was added on an
            ' earlier click. Removing it here returns sutun1 to what the other lit dots
            ' contribute.
            bir64.RightToLeft = Windows.Forms.RightToLeft.No
            bir64.BackgroundImage = My.Resources.dotpasif10
            sutun1 = sutun1 - 64
        End If
        ' yaz runs on both branches after the total is updated, so whatever it does with sutun1
        ' works on the new value.
        yaz()
    End Sub
    ''' <summary>
    ''' bir128 carries the top weight of sutun1. With both bir64 and bir128 lit, the two contribute
    ''' 64 + 128 = 192.
    ''' </summary>
    Friend Sub bir128_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bir128.Click
        If bir128.RightToLeft = Windows.Forms.RightToLeft.No Then
            bir128.RightToLeft = Windows.Forms.RightToLeft.Yes
            bir128.BackgroundImage = My.Resources.dotaktif10
            ' Example: if sutun1 is 64, it becomes 192 here; clicking bir64 off afterwards leaves
            ' 128.
            sutun1 = sutun1 + 128
        Else
            bir128.RightToLeft = Windows.Forms.RightToLeft.No
            bir128.BackgroundImage = My.Resources.dotpasif10
            ' Example: if sutun1 is 192, clicking bir128 off leaves 64, the share from bir64
            ' alone.
            sutun1 = sutun1 - 128
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki0 carries weight 1 in sutun2, the lowest of the eight iki dots. Their weights 1, 2, 4 up
    ''' to 128 add to at most 255 when all are lit, if sutun2 started at 0.
    ''' </summary>
    Friend Sub iki0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki0.Click
        If iki0.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki0.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki0.BackgroundImage = My.Resources.dotaktif10
            ' Example: with only iki8 lit (sutun2 = 8), clicking iki0 gives 9, setting the lowest
            ' bit.
            sutun2 = sutun2 + 1
        Else
            iki0.RightToLeft = Windows.Forms.RightToLeft.No
            iki0.BackgroundImage = My.Resources.dotpasif10
            ' Example: from 9, clicking iki0 again returns sutun2 to 8.
            sutun2 = sutun2 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki2 moves sutun2 by 2. Because each iki dot has a distinct power of two, any total names
    ''' exactly one set of lit dots.
    ''' </summary>
    Friend Sub iki2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki2.Click
        If iki2.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki2.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki2.BackgroundImage = My.Resources.dotaktif10
            ' Example: with iki0 lit (sutun2 = 1), lighting iki2 gives 3.
            sutun2 = sutun2 + 2
        Else
            iki2.RightToLeft = Windows.Forms.RightToLeft.No
            iki2.BackgroundImage = My.Resources.dotpasif10
            sutun2 = sutun2 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki4 moves sutun2 by 4; the same flag-then-total pattern applies.
    ''' </summary>
    Friend Sub iki4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki4.Click
        If iki4.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki4.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki4.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 3, lighting iki4 gives 7, the three lowest bits set.
            sutun2 = sutun2 + 4
        Else
            iki4.RightToLeft = Windows.Forms.RightToLeft.No
            iki4.BackgroundImage = My.Resources.dotpasif10
            sutun2 = sutun2 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki8 moves sutun2 by 8.
    ''' </summary>
    Friend Sub iki8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki8.Click
        If iki8.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki8.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki8.BackgroundImage = My.Resources.dotaktif10
            ' Example: with iki0, iki2 and iki4 lit (7), lighting iki8 gives 15.
            sutun2 = sutun2 + 8
        Else
            iki8.RightToLeft = Windows.Forms.RightToLeft.No
            iki8.BackgroundImage = My.Resources.dotpasif10
            sutun2 = sutun2 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki16 moves sutun2 by 16.
    ''' </summary>
    Friend Sub iki16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki16.Click
        If iki16.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki16.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki16.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 15, lighting iki16 gives 31.
            sutun2 = sutun2 + 16
        Else
            iki16.RightToLeft = Windows.Forms.RightToLeft.No
            iki16.BackgroundImage = My.Resources.dotpasif10
            sutun2 = sutun2 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki32 moves sutun2 by 32.
    ''' </summary>
    Friend Sub iki32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki32.Click
        If iki32.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki32.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki32.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 31, lighting iki32 gives 63.
            sutun2 = sutun2 + 32
        Else
            iki32.RightToLeft = Windows.Forms.RightToLeft.No
            iki32.BackgroundImage = My.Resources.dotpasif10
            sutun2 = sutun2 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki64 moves sutun2 by 64.
    ''' </summary>
    Friend Sub iki64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki64.Click
        If iki64.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki64.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki64.BackgroundImage = My.Resources.dotaktif10
            sutun2 = sutun2 + 64
        Else
            iki64.RightToLeft = Windows.Forms.RightToLeft.No
            iki64.BackgroundImage = My.Resources.dotpasif10
            ' Example: with only iki64 and iki128 lit (192), clicking iki64 off leaves 128.
            sutun2 = sutun2 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' iki128 carries the top weight of sutun2.
    ''' </summary>
    Friend Sub iki128_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iki128.Click
        If iki128.RightToLeft = Windows.Forms.RightToLeft.No Then
            iki128.RightToLeft = Windows.Forms.RightToLeft.Yes
            iki128.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 127, with the seven lower dots lit, lighting iki128 gives 255, the
            ' largest total reachable from 0.
            sutun2 = sutun2 + 128
        Else
            iki128.RightToLeft = Windows.Forms.RightToLeft.No
            iki128.BackgroundImage = My.Resources.dotpasif10
            sutun2 = sutun2 - 128
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' The uc dots repeat the same scheme on sutun3. uc0 carries weight 1, so it alone decides
    ''' whether sutun3 is odd.
    ''' </summary>
    Friend Sub uc0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc0.Click
        If uc0.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc0.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc0.BackgroundImage = My.Resources.dotaktif10
            ' Example: with uc128 lit (128), lighting uc0 gives 129.
            sutun3 = sutun3 + 1
        Else
            uc0.RightToLeft = Windows.Forms.RightToLeft.No
            uc0.BackgroundImage = My.Resources.dotpasif10
            sutun3 = sutun3 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc2 moves sutun3 by 2.
    ''' </summary>
    Friend Sub uc2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc2.Click
        If uc2.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc2.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc2.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 1, lighting uc2 gives 3.
            sutun3 = sutun3 + 2
        Else
            uc2.RightToLeft = Windows.Forms.RightToLeft.No
            uc2.BackgroundImage = My.Resources.dotpasif10
            sutun3 = sutun3 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc4 moves sutun3 by 4.
    ''' </summary>
    Friend Sub uc4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc4.Click
        If uc4.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc4.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc4.BackgroundImage = My.Resources.dotaktif10
            sutun3 = sutun3 + 4
        Else
            uc4.RightToLeft = Windows.Forms.RightToLeft.No
            uc4.BackgroundImage = My.Resources.dotpasif10
            ' Example: with uc4 and uc2 lit (6), clicking uc4 off leaves 2.
            sutun3 = sutun3 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc8 moves sutun3 by 8.
    ''' </summary>
    Friend Sub uc8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc8.Click
        If uc8.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc8.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc8.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 2, lighting uc8 gives 10.
            sutun3 = sutun3 + 8
        Else
            uc8.RightToLeft = Windows.Forms.RightToLeft.No
            uc8.BackgroundImage = My.Resources.dotpasif10
            sutun3 = sutun3 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc16 moves sutun3 by 16.
    ''' </summary>
    Friend Sub uc16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc16.Click
        If uc16.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc16.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc16.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 10, lighting uc16 gives 26.
            sutun3 = sutun3 + 16
        Else
            uc16.RightToLeft = Windows.Forms.RightToLeft.No
            uc16.BackgroundImage = My.Resources.dotpasif10
            sutun3 = sutun3 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc32 moves sutun3 by 32.
    ''' </summary>
    Friend Sub uc32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc32.Click
        If uc32.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc32.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc32.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 26, lighting uc32 gives 58.
            sutun3 = sutun3 + 32
        Else
            uc32.RightToLeft = Windows.Forms.RightToLeft.No
            uc32.BackgroundImage = My.Resources.dotpasif10
            sutun3 = sutun3 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc64 moves sutun3 by 64.
    ''' </summary>
    Friend Sub uc64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc64.Click
        If uc64.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc64.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc64.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 58, lighting uc64 gives 122.
            sutun3 = sutun3 + 64
        Else
            uc64.RightToLeft = Windows.Forms.RightToLeft.No
            uc64.BackgroundImage = My.Resources.dotpasif10
            sutun3 = sutun3 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' uc128 carries the top weight of sutun3.
    ''' </summary>
    Friend Sub uc128_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uc128.Click
        If uc128.RightToLeft = Windows.Forms.RightToLeft.No Then
            uc128.RightToLeft = Windows.Forms.RightToLeft.Yes
            uc128.BackgroundImage = My.Resources.dotaktif10
            sutun3 = sutun3 + 128
        Else
            uc128.RightToLeft = Windows.Forms.RightToLeft.No
            uc128.BackgroundImage = My.Resources.dotpasif10
            ' Example: with all eight uc dots lit (255), clicking uc128 off leaves 127.
            sutun3 = sutun3 - 128
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' The dort dots apply the scheme to sutun4. dort0 carries weight 1.
    ''' </summary>
    Friend Sub dort0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort0.Click
        If dort0.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort0.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort0.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 0, lighting dort0 gives 1.
            sutun4 = sutun4 + 1
        Else
            dort0.RightToLeft = Windows.Forms.RightToLeft.No
            dort0.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort2 moves sutun4 by 2.
    ''' </summary>
    Friend Sub dort2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort2.Click
        If dort2.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort2.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort2.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 1, lighting dort2 gives 3.
            sutun4 = sutun4 + 2
        Else
            dort2.RightToLeft = Windows.Forms.RightToLeft.No
            dort2.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort4 moves sutun4 by 4.
    ''' </summary>
    Friend Sub dort4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort4.Click
        If dort4.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort4.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort4.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 3, lighting dort4 gives 7.
            sutun4 = sutun4 + 4
        Else
            dort4.RightToLeft = Windows.Forms.RightToLeft.No
            dort4.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort8 moves sutun4 by 8.
    ''' </summary>
    Friend Sub dort8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort8.Click
        If dort8.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort8.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort8.BackgroundImage = My.Resources.dotaktif10
            sutun4 = sutun4 + 8
        Else
            dort8.RightToLeft = Windows.Forms.RightToLeft.No
            dort8.BackgroundImage = My.Resources.dotpasif10
            ' Example: with dort8 and dort0 lit (9), clicking dort8 off leaves 1.
            sutun4 = sutun4 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort16 moves sutun4 by 16.
    ''' </summary>
    Friend Sub dort16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort16.Click
        If dort16.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort16.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort16.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 1, lighting dort16 gives 17.
            sutun4 = sutun4 + 16
        Else
            dort16.RightToLeft = Windows.Forms.RightToLeft.No
            dort16.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort32 moves sutun4 by 32.
    ''' </summary>
    Friend Sub dort32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort32.Click
        If dort32.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort32.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort32.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 17, lighting dort32 gives 49.
            sutun4 = sutun4 + 32
        Else
            dort32.RightToLeft = Windows.Forms.RightToLeft.No
            dort32.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort64 moves sutun4 by 64.
    ''' </summary>
    Friend Sub dort64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort64.Click
        If dort64.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort64.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort64.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 49, lighting dort64 gives 113.
            sutun4 = sutun4 + 64
        Else
            dort64.RightToLeft = Windows.Forms.RightToLeft.No
            dort64.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' dort128 carries the top weight of sutun4.
    ''' </summary>
    Friend Sub dort128_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dort128.Click
        If dort128.RightToLeft = Windows.Forms.RightToLeft.No Then
            dort128.RightToLeft = Windows.Forms.RightToLeft.Yes
            dort128.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 113, lighting dort128 gives 241.
            sutun4 = sutun4 + 128
        Else
            dort128.RightToLeft = Windows.Forms.RightToLeft.No
            dort128.BackgroundImage = My.Resources.dotpasif10
            sutun4 = sutun4 - 128
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' The bes dots apply the scheme to sutun5. bes0 carries weight 1.
    ''' </summary>
    Friend Sub bes0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes0.Click
        If bes0.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes0.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes0.BackgroundImage = My.Resources.dotaktif10
            ' Example: with bes2 lit (2), lighting bes0 gives 3.
            sutun5 = sutun5 + 1
        Else
            bes0.RightToLeft = Windows.Forms.RightToLeft.No
            bes0.BackgroundImage = My.Resources.dotpasif10
            sutun5 = sutun5 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes2 moves sutun5 by 2.
    ''' </summary>
    Friend Sub bes2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes2.Click
        If bes2.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes2.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes2.BackgroundImage = My.Resources.dotaktif10
            sutun5 = sutun5 + 2
        Else
            bes2.RightToLeft = Windows.Forms.RightToLeft.No
            bes2.BackgroundImage = My.Resources.dotpasif10
            ' Example: from 3, clicking bes2 off leaves 1.
            sutun5 = sutun5 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes4 moves sutun5 by 4.
    ''' </summary>
    Friend Sub bes4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes4.Click
        If bes4.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes4.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes4.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 1, lighting bes4 gives 5.
            sutun5 = sutun5 + 4
        Else
            bes4.RightToLeft = Windows.Forms.RightToLeft.No
            bes4.BackgroundImage = My.Resources.dotpasif10
            sutun5 = sutun5 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes8 moves sutun5 by 8.
    ''' </summary>
    Friend Sub bes8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes8.Click
        If bes8.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes8.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes8.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 5, lighting bes8 gives 13.
            sutun5 = sutun5 + 8
        Else
            bes8.RightToLeft = Windows.Forms.RightToLeft.No
            bes8.BackgroundImage = My.Resources.dotpasif10
            sutun5 = sutun5 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes16 moves sutun5 by 16.
    ''' </summary>
    Friend Sub bes16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes16.Click
        If bes16.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes16.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes16.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 13, lighting bes16 gives 29.
            sutun5 = sutun5 + 16
        Else
            bes16.RightToLeft = Windows.Forms.RightToLeft.No
            bes16.BackgroundImage = My.Resources.dotpasif10
            sutun5 = sutun5 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes32 moves sutun5 by 32.
    ''' </summary>
    Friend Sub bes32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes32.Click
        If bes32.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes32.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes32.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 29, lighting bes32 gives 61.
            sutun5 = sutun5 + 32
        Else
            bes32.RightToLeft = Windows.Forms.RightToLeft.No
            bes32.BackgroundImage = My.Resources.dotpasif10
            sutun5 = sutun5 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes64 moves sutun5 by 64.
    ''' </summary>
    Friend Sub bes64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes64.Click
        If bes64.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes64.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes64.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 61, lighting bes64 gives 125.
            sutun5 = sutun5 + 64
        Else
            bes64.RightToLeft = Windows.Forms.RightToLeft.No
            bes64.BackgroundImage = My.Resources.dotpasif10
            sutun5 = sutun5 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' bes128 carries the top weight of sutun5.
    ''' </summary>
    Friend Sub bes128_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bes128.Click
        If bes128.RightToLeft = Windows.Forms.RightToLeft.No Then
            bes128.RightToLeft = Windows.Forms.RightToLeft.Yes
            bes128.BackgroundImage = My.Resources.dotaktif10
            sutun5 = sutun5 + 128
        Else
            bes128.RightToLeft = Windows.Forms.RightToLeft.No
            bes128.BackgroundImage = My.Resources.dotpasif10
            ' Example: from 253, clicking bes128 off leaves 125.
            sutun5 = sutun5 - 128
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' The alti dots apply the scheme to sutun6. alti0 carries weight 1.
    ''' </summary>
    Friend Sub alti0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti0.Click
        If alti0.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti0.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti0.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 0, lighting alti0 gives 1.
            sutun6 = sutun6 + 1
        Else
            alti0.RightToLeft = Windows.Forms.RightToLeft.No
            alti0.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 1
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti2 moves sutun6 by 2.
    ''' </summary>
    Friend Sub alti2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti2.Click
        If alti2.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti2.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti2.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 1, lighting alti2 gives 3.
            sutun6 = sutun6 + 2
        Else
            alti2.RightToLeft = Windows.Forms.RightToLeft.No
            alti2.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 2
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti4 moves sutun6 by 4.
    ''' </summary>
    Friend Sub alti4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti4.Click
        If alti4.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti4.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti4.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 3, lighting alti4 gives 7.
            sutun6 = sutun6 + 4
        Else
            alti4.RightToLeft = Windows.Forms.RightToLeft.No
            alti4.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 4
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti8 moves sutun6 by 8.
    ''' </summary>
    Friend Sub alti8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti8.Click
        If alti8.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti8.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti8.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 7, lighting alti8 gives 15.
            sutun6 = sutun6 + 8
        Else
            alti8.RightToLeft = Windows.Forms.RightToLeft.No
            alti8.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 8
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti16 moves sutun6 by 16.
    ''' </summary>
    Friend Sub alti16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti16.Click
        If alti16.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti16.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti16.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 15, lighting alti16 gives 31.
            sutun6 = sutun6 + 16
        Else
            alti16.RightToLeft = Windows.Forms.RightToLeft.No
            alti16.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 16
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti32 moves sutun6 by 32.
    ''' </summary>
    Friend Sub alti32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti32.Click
        If alti32.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti32.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti32.BackgroundImage = My.Resources.dotaktif10
            sutun6 = sutun6 + 32
        Else
            alti32.RightToLeft = Windows.Forms.RightToLeft.No
            alti32.BackgroundImage = My.Resources.dotpasif10
            ' Example: with alti32 and alti0 lit (33), clicking alti32 off leaves 1.
            sutun6 = sutun6 - 32
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti64 moves sutun6 by 64.
    ''' </summary>
    Friend Sub alti64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti64.Click
        If alti64.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti64.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti64.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 1, lighting alti64 gives 65.
            sutun6 = sutun6 + 64
        Else
            alti64.RightToLeft = Windows.Forms.RightToLeft.No
            alti64.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 64
        End If
        yaz()
    End Sub
    ''' <summary>
    ''' alti128 carries the top weight of sutun6.
    ''' </summary>
    Friend Sub alti128_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles alti128.Click
        If alti128.RightToLeft = Windows.Forms.RightToLeft.No Then
            alti128.RightToLeft = Windows.Forms.RightToLeft.Yes
            alti128.BackgroundImage = My.Resources.dotaktif10
            ' Example: from 65, lighting alti128 gives 193.
            sutun6 = sutun6 + 128
        Else
            alti128.RightToLeft = Windows.Forms.RightToLeft.No
            alti128.BackgroundImage = My.Resources.dotpasif10
            sutun6 = sutun6 - 128
        End If
        ' As in the other handlers, yaz comes last, after the flag, the image and sutun6 are all
        ' updated.
        yaz()
    End Sub

End Class
