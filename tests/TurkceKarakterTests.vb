''' <summary>
''' Checks that picking a menu character after some grid clicks leaves mikropbcdesimal holding the
''' expected eight comma-separated row values.
''' </summary>
Public Class TurkceKarakterTests

    <Theory>
    <InlineData("KucukcToolStripMenuItem", "0,14,17,16,17,14,4,0")>
    <InlineData("BuyukiToolStripMenuItem", "4,0,14,4,4,4,14,0")>
    Sub Menu_karakteri_dolu_izgaranin_yerine_cizer(ByVal menu As String, ByVal satirlar As String)
        Calistir(Sub()
                     Dim f = AnaPencere()
                     Tikla(f, 1, 3, 5, 22, 40)
                     f.KarakterlerToolStripMenuItem.DropDownItems(menu).PerformClick()
                     Assert.Equal(satirlar, f.mikropbcdesimal)
                 End Sub)
    End Sub
End Class
