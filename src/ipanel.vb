''' <summary>
''' Edits per-song settings held on the newsong form: a key choice in ComboBox1, ten text fields and
''' 47 check boxes. On load, the check boxes are restored from newsong.checks, and the key and text
''' fields are filled from the song's .sb file if that file exists. On close, everything is copied
''' back into newsong's fields and newsong.savesong is called, so the form's close is its save step.
''' saveallchk and openallchk are inverses over one shared string: 47 numeric check states separated
''' by single spaces. Button1 opens glook, and closing this form closes glook too.
''' </summary>
Public Class ipanel
    ''' <summary>
    ''' Packs the states of CheckBox1 through CheckBox47, in that order, into newsong.checks.
    ''' Assigning a CheckState to a String yields its numeric value, so with only the first two
    ''' boxes ticked the result is "1 1 0 0 ... 0": 47 tokens and 46 spaces.
    ''' </summary>
    Sub saveallchk()
        Dim t1 As String = CheckBox1.CheckState
        Dim t2 As String = CheckBox2.CheckState
        Dim t3 As String = CheckBox3.CheckState
        Dim t4 As String = CheckBox4.CheckState
        Dim t5 As String = CheckBox5.CheckState
        Dim t6 As String = CheckBox6.CheckState
        Dim t7 As String = CheckBox7.CheckState
        Dim t8 As String = CheckBox8.CheckState
        Dim t9 As String = CheckBox9.CheckState
        Dim t10 As String = CheckBox10.CheckState
        Dim t11 As String = CheckBox11.CheckState
        Dim t12 As String = CheckBox12.CheckState
        Dim t13 As String = CheckBox13.CheckState
        Dim t14 As String = CheckBox14.CheckState
        Dim t15 As String = CheckBox15.CheckState
        Dim t16 As String = CheckBox16.CheckState
        Dim t17 As String = CheckBox17.CheckState
        Dim t18 As String = CheckBox18.CheckState
        Dim t19 As String = CheckBox19.CheckState
        Dim t20 As String = CheckBox20.CheckState
        Dim t21 As String = CheckBox21.CheckState
        Dim t22 As String = CheckBox22.CheckState
        Dim t23 As String = CheckBox23.CheckState
        Dim t24 As String = CheckBox24.CheckState
        Dim t25 As String = CheckBox25.CheckState
        Dim t26 As String = CheckBox26.CheckState
        Dim t27 As String = CheckBox27.CheckState
        Dim t28 As String = CheckBox28.CheckState
        Dim t29 As String = CheckBox29.CheckState
        Dim t30 As String = CheckBox30.CheckState
        Dim t31 As String = CheckBox31.CheckState
        Dim t32 As String = CheckBox32.CheckState
        Dim t33 As String = CheckBox33.CheckState
        Dim t34 As String = CheckBox34.CheckState
        Dim t35 As String = CheckBox35.CheckState
        Dim t36 As String = CheckBox36.CheckState
        Dim t37 As String = CheckBox37.CheckState
        Dim t38 As String = CheckBox38.CheckState
        Dim t39 As String = CheckBox39.CheckState
        Dim t40 As String = CheckBox40.CheckState
        Dim t41 As String = CheckBox41.CheckState
        Dim t42 As String = CheckBox42.CheckState
        Dim t43 As String = CheckBox43.CheckState
        Dim t44 As String = CheckBox44.CheckState
        Dim t45 As String = CheckBox45.CheckState
        Dim t46 As String = CheckBox46.CheckState
        Dim t47 As String = CheckBox47.CheckState
        ' Token order here must match the index order in openallchk. Adding, removing or
        ' reordering a box shifts every later value onto the wrong box when the string is read
        ' back.
        newsong.checks = t1 & " " & t2 & " " & t3 & " " & t4 & " " & t5 & " " & t6 & " " & t7 & " " & t8 & " " & t9 & " " & t10 & " " & t11 & " " & t12 & " " & t13 & " " & t14 & " " & t15 & " " & t16 & " " & t17 & " " & t18 & " " & t19 & " " & t20 & " " & t21 & " " & t22 & " " & t23 & " " & t24 & " " & t25 & " " & t26 & " " & t27 & " " & t28 & " " & t29 & " " & t30 & " " & t31 & " " & t32 & " " & t33 & " " & t34 & " " & t35 & " " & t36 & " " & t37 & " " & t38 & " " & t39 & " " & t40 & " " & t41 & " " & t42 & " " & t43 & " " & t44 & " " & t45 & " " & t46 & " " & t47

    End Sub
    ''' <summary>
    ''' Restores the 47 check boxes from newsong.checks. Any failure is swallowed and leaves every
    ''' box as it was.
    ''' </summary>
    Sub openallchk()
        Try
            Dim allchk As String = newsong.checks
            ' Splits on single spaces only, so a double space produces an empty token, and its
            ' Integer conversion then throws.
            Dim openset As String() = allchk.Split(" ")
            ' All 47 tokens are converted before any box is touched. A string with fewer than 47
            ' tokens, such as an empty one that splits into a single "" token, throws during this
            ' block, so no box is partly updated. Tokens past the 47th are ignored.
            Dim item1 As Integer = openset(0)
            Dim item2 As Integer = openset(1)
            Dim item3 As Integer = openset(2)
            Dim item4 As Integer = openset(3)
            Dim item5 As Integer = openset(4)
            Dim item6 As Integer = openset(5)
            Dim item7 As Integer = openset(6)
            Dim item8 As Integer = openset(7)
            Dim item9 As Integer = openset(8)
            Dim item10 As Integer = openset(9)
            Dim item11 As Integer = openset(10)
            Dim item12 As Integer = openset(11)
            Dim item13 As Integer = openset(12)
            Dim item14 As Integer = openset(13)
            Dim item15 As Integer = openset(14)
            Dim item16 As Integer = openset(15)
            Dim item17 As Integer = openset(16)
            Dim item18 As Integer = openset(17)
            Dim item19 As Integer = openset(18)
            Dim item20 As Integer = openset(19)
            Dim item21 As Integer = openset(20)
            Dim item22 As Integer = openset(21)
            Dim item23 As Integer = openset(22)
            Dim item24 As Integer = openset(23)
            Dim item25 As Integer = openset(24)
            Dim item26 As Integer = openset(25)
            Dim item27 As Integer = openset(26)
            Dim item28 As Integer = openset(27)
            Dim item29 As Integer = openset(28)
            Dim item30 As Integer = openset(29)
            Dim item31 As Integer = openset(30)
            Dim item32 As Integer = openset(31)
            Dim item33 As Integer = openset(32)
            Dim item34 As Integer = openset(33)
            Dim item35 As Integer = openset(34)
            Dim item36 As Integer = openset(35)
            Dim item37 As Integer = openset(36)
            Dim item38 As Integer = openset(37)
            Dim item39 As Integer = openset(38)
            Dim item40 As Integer = openset(39)
            Dim item41 As Integer = openset(40)
            Dim item42 As Integer = openset(41)
            Dim item43 As Integer = openset(42)
            Dim item44 As Integer = openset(43)
            Dim item45 As Integer = openset(44)
            Dim item46 As Integer = openset(45)
            Dim item47 As Integer = openset(46)

            ' Each Integer goes back into CheckState, where 0, 1 and 2 stand for unchecked,
            ' checked and indeterminate.
            CheckBox1.CheckState = item1
            CheckBox2.CheckState = item2
            CheckBox3.CheckState = item3
            CheckBox4.CheckState = item4
            CheckBox5.CheckState = item5
            CheckBox6.CheckState = item6
            CheckBox7.CheckState = item7
            CheckBox8.CheckState = item8
            CheckBox9.CheckState = item9
            CheckBox10.CheckState = item10
            CheckBox11.CheckState = item11
            CheckBox12.CheckState = item12
            CheckBox13.CheckState = item13
            CheckBox14.CheckState = item14
            CheckBox15.CheckState = item15
            CheckBox16.CheckState = item16
            CheckBox17.CheckState = item17
            CheckBox18.CheckState = item18
            CheckBox19.CheckState = item19
            CheckBox20.CheckState = item20
            CheckBox21.CheckState = item21
            CheckBox22.CheckState = item22
            CheckBox23.CheckState = item23
            CheckBox24.CheckState = item24
            CheckBox25.CheckState = item25
            CheckBox26.CheckState = item26
            CheckBox27.CheckState = item27
            CheckBox28.CheckState = item28
            CheckBox29.CheckState = item29
            CheckBox30.CheckState = item30
            CheckBox31.CheckState = item31
            CheckBox32.CheckState = item32
            CheckBox33.CheckState = item33
            CheckBox34.CheckState = item34
            CheckBox35.CheckState = item35
            CheckBox36.CheckState = item36
            CheckBox37.CheckState = item37
            CheckBox38.CheckState = item38
            CheckBox39.CheckState = item39
            CheckBox40.CheckState = item40
            CheckBox41.CheckState = item41
            CheckBox42.CheckState = item42
            CheckBox43.CheckState = item43
            CheckBox44.CheckState = item44
            CheckBox45.CheckState = item45
            CheckBox46.CheckState = item46
            CheckBox47.CheckState = item47
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Restores state in three steps: check boxes from newsong.checks, then the default key, then
    ''' values from the song's file.
    ''' </summary>
    Private Sub ipanel_Load(sender As Object, e As EventArgs) Handles Me.Load
        openallchk()
        ' Sets the default key index first, so the combo box still shows a selection when the file
        ' is missing or a read below fails.
        ComboBox1.SelectedIndex = 0
        Try
            ' The file path is SaveLocation, a backslash, the text of newsong.sname and ".sb".
            ' When no such file exists, the text boxes keep their designer values and the key
            ' stays at index 0.
            If IO.File.Exists(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb") Then
                ' Line indexes are zero-based, so (10) through (19) are the file's 11th through
                ' 20th lines, filling TextBox1 through TextBox10 in order. Each call opens the
                ' file again and reads forward to the requested line.
                Dim ck1 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(10)
                Dim ck2 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(11)
                Dim ck3 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(12)
                Dim ck4 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(13)
                Dim ck5 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(14)
                Dim ck6 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(15)
                Dim ck7 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(16)
                Dim ck8 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(17)
                Dim ck9 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(18)
                Dim ck10 As String = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(19)
                TextBox1.Text = ck1
                TextBox2.Text = ck2
                TextBox3.Text = ck3
                TextBox4.Text = ck4
                TextBox5.Text = ck5
                TextBox6.Text = ck6
                TextBox7.Text = ck7
                TextBox8.Text = ck8
                TextBox9.Text = ck9
                TextBox10.Text = ck10
                ' The 10th line, at index 9, is read as the key's combo index. The text boxes are
                ' already filled at this point, so a non-numeric or out-of-range value only leaves
                ' the key at 0 once the exception is caught.
                Dim ckey As Integer = IO.File.ReadLines(My.Settings.SaveLocation & "\" & newsong.sname.Text & ".sb")(9)
                ComboBox1.SelectedIndex = ckey
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Runs after the form is closed and writes everything back to newsong before saving. Closing
    ''' the form is the only path shown here that saves these edits.
    ''' </summary>
    Private Sub ipanel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the glook window opened by Button1 along with this panel.
        glook.Close()
        ' The key is stored as the text of the selected index. For example, the third entry
        ' becomes "2", which matches the numeric form that load parses from the file.
        newsong.key = ComboBox1.SelectedIndex.ToString
        newsong.ch1 = TextBox1.Text
        newsong.ch2 = TextBox2.Text
        newsong.ch3 = TextBox3.Text
        newsong.ch4 = TextBox4.Text
        newsong.ch5 = TextBox5.Text
        newsong.ch6 = TextBox6.Text
        newsong.ch7 = TextBox7.Text
        newsong.ch8 = TextBox8.Text
        newsong.ch9 = TextBox9.Text
        newsong.ch10 = TextBox10.Text
        ' Refreshes newsong.checks from the boxes. If this ran after savesong, the saved song
        ' would keep the old check states.
        saveallchk()
        ' Called last, so that newsong.key, ch1 to ch10 and checks all hold this panel's values
        ' when the song is saved.
        newsong.savesong()
    End Sub

    ''' <summary>
    ''' Shows the glook window alongside this panel.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        glook.Show()

    End Sub
End Class
