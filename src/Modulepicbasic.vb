''' <summary>
''' Builds two text lines on forumpicbasic from its two combo boxes. ComboBox2 picks the leading
''' keyword and ComboBox1 picks the hex byte after $FE. The results go to TextBox1, followed by
''' Form1.picbasichex, and TextBox3, followed by Form1.picbasicdesimal, and Label3 shows the
''' ComboBox1 index.
''' </summary>
Module Modulepicbasic

    ''' <summary>
    ''' This field is module-level, so it keeps its value between calls. If ComboBox2 has no
    ''' selection (index -1), the previous keyword is reused. On the first call the value is
    ''' Nothing, which concatenates as an empty string, so the text starts with a space.
    ''' </summary>
    Dim lcdkod As String
    Public Sub bak()
        If forumpicbasic.ComboBox2.SelectedIndex = 0 Then
            lcdkod = "LCDOUT"
        ElseIf forumpicbasic.ComboBox2.SelectedIndex = 1 Then
            lcdkod = "Print"
        End If

        ' The second byte is $40 plus 8 times the index; for example, index 3 gives $40 + 24 = $58
        ' and produces "LCDOUT $FE,$58," followed by the Form1 value. An index outside 0 to 7,
        ' including -1, matches no branch and leaves TextBox1, TextBox3 and Label3 unchanged.
        If forumpicbasic.ComboBox1.SelectedIndex = 0 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$40," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$40," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "0"
        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 1 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$48," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$48," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "1"

        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 2 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$50," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$50," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "2"
        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 3 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$58," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$58," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "3"
        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 4 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$60," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$60," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "4"
        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 5 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$68," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$68," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "5"
        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 6 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$70," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$70," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "6"
        End If

        If forumpicbasic.ComboBox1.SelectedIndex = 7 Then
            forumpicbasic.TextBox1.Text = lcdkod & " " & "$FE,$78," & Form1.picbasichex
            forumpicbasic.TextBox3.Text = lcdkod & " " & "$FE,$78," & Form1.picbasicdesimal
            forumpicbasic.Label3.Text = "7"
        End If

    End Sub
End Module
