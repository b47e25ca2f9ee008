<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one long-lived thread, so that the program's default form instances
''' (kept per thread by My.Forms) and Mono's window handles stay the same from test to test.
''' </summary>
Module Arayuz
    Private ReadOnly isler As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly isparcacigi As Threading.Thread = baslat()

    Private Function baslat() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                          For Each gorev In isler.GetConsumingEnumerable()
                                              gorev()
                                          Next
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Calistir(ByVal gorev As Action)
        Dim hata As Exception = Nothing
        Using bitti As New Threading.ManualResetEventSlim()
            isler.Add(Sub()
                          Try
                              gorev()
                          Catch ex As Exception
                              hata = ex
                          End Try
                          bitti.Set()
                      End Sub)
            bitti.Wait()
        End Using
        If hata IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hata).Throw()
    End Sub

    ''' <summary>
    ''' Shows the main window, as the program starts it, with every dot off.
    ''' </summary>
    Function AnaPencere() As Form1
        Dim f As Form1 = MyProject.Forms.Form1
        f.Show()
        f.WindowState = FormWindowState.Normal
        For n As Integer = 1 To 40
            Dim b As Button = f.Controls("Button" & n)
            If b.BackColor <> Color.FromArgb(140, 189, 90) Then b.PerformClick()
        Next
        Return f
    End Function

    Sub Tikla(ByVal f As Form1, ByVal ParamArray dugmeler() As Integer)
        For Each n In dugmeler
            CType(f.Controls("Button" & n), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog (a message box or a file dialog) that the program opens: a
    ''' timer on this thread keeps firing inside the dialog's own loop, hands the dialog to cevap
    ''' and stops.
    ''' </summary>
    Sub DiyalogaCevap(ByVal cevap As Action(Of Form))
        Dim zamanlayici As New Timer With {.Interval = 100}
        AddHandler zamanlayici.Tick, Sub()
                                         For Each f As Form In Application.OpenForms
                                             If f.Modal Then
                                                 zamanlayici.Stop()
                                                 zamanlayici.Dispose()
                                                 cevap(f)
                                                 Exit For
                                             End If
                                         Next
                                     End Sub
        zamanlayici.Start()
    End Sub
End Module
