''' <summary>
''' Lets the user pick a month or a quarter, plus a RadioButton1 option, then passes the choice to
''' GenReports and closes itself. Code outside this class must set the public clg field first. The
''' two radio-button handlers keep exactly one combo box visible and retitle Label3 to match.
''' Button1_Click turns the radio and combo state into three integers for runproj. runproj picks a
''' fixed numeric code for GenReports.showpaiddet and, for clg 2 to 5, first calls one GenReports
''' setter with that same code. Button4_Click sets GenReports.Enabled and closes without calling
''' runproj.
''' </summary>
Public Class SelectionFrm
    ''' <summary>
    ''' Selects which GenReports path runproj takes. A value of 1 calls showpaiddet alone. Values 2
    ''' to 5 call settaxreg, setretfileinfo, setduerep or setLepRep respectively, each followed by
    ''' showpaiddet. Nothing in this class assigns it, so it keeps the Integer default 0 unless set
    ''' from outside. With 0, or any value outside 1 to 5, runproj calls nothing in GenReports and
    ''' only closes the form.
    ''' </summary>
    Public clg As Integer

    ''' <summary>
    ''' Shows the month list (ComboBox1) while RadioButton4 is checked and the quarter list
    ''' (ComboBox2) otherwise, and retitles Label3 to match. RadioButton3_CheckedChanged applies the
    ''' same mapping from the other side. So when exactly one of the two buttons is checked, both
    ''' handlers leave the same list visible, whichever event fires last.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            ComboBox1.Visible = True
            Label3.Text = "MONTH SELECTION"
            ComboBox2.Visible = False

        Else
            ' An unchecked RadioButton4 is read as quarter mode. This matches Button1_Click, which
            ' sets combono to 2 whenever RadioButton4 is not checked.
            ComboBox1.Visible = False
            ComboBox2.Visible = True
            Label3.Text = "QUARTER SELECTION"

        End If
    End Sub

    ''' <summary>
    ''' Mirror of RadioButton4_CheckedChanged: checked means quarter mode and unchecked means month
    ''' mode. Keeping the two handlers symmetric matters because Button1_Click reads the mode from
    ''' RadioButton4 alone, so the visible list must follow RadioButton4's state as well.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then

            ComboBox1.Visible = False
            ComboBox2.Visible = True
            Label3.Text = "QUARTER SELECTION"

        Else
            ' An unchecked RadioButton3 restores month mode with the same three assignments as the
            ' checked branch of the RadioButton4 handler, in a different order that has no effect.
            ComboBox1.Visible = True
            Label3.Text = "MONTH SELECTION"
            ComboBox2.Visible = False


        End If
    End Sub

    ''' <summary>
    ''' Converts form state into runproj's three arguments: reg comes from RadioButton1, combono
    ''' from RadioButton4, and no is the selected index in the combo that belongs to that mode. The
    ''' index is taken from the combo matching RadioButton4, not from whichever combo happens to be
    ''' visible. Only the radio handlers above keep what the user sees in step with what is sent.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' All three locals start at 0. Each is assigned below before it is read, because combono
        ' always ends up as 1 or 2 and one of the two reads of no always runs.
        Dim no, combono, reg As Integer
        ' reg is 1 when RadioButton1 is checked and 0 otherwise. runproj tests only reg = 1, so 0
        ' takes every Else branch there.
        If RadioButton1.Checked = True Then
            reg = 1
        Else
            reg = 0
        End If

        ' combono 1 means month mode and 2 means quarter mode. No third value is produced here.
        If RadioButton4.Checked = True Then
            combono = 1
        Else
            combono = 2
        End If
        If combono = 1 Then
            ' runproj's month branch handles ComboBox1 indices 0 to 11. A higher index matches no
            ' case and leads straight to the form closing.
            no = ComboBox1.SelectedIndex
        End If

        If combono = 2 Then
            ' runproj's quarter branch handles ComboBox2 indices 0 to 3. Any higher index matches
            ' nothing.
            no = ComboBox2.SelectedIndex
        End If
        ' SelectedIndex is -1 when no item is chosen, so this guard keeps the form open and does
        ' nothing until an entry is picked. Example: month mode with the third entry selected
        ' gives no = 2, so the call is runproj(2, 1, reg).
        If no >= 0 Then
            ' runproj closes this form at its end, so the handler needs no Close call of its own.
            runproj(no, combono, reg)
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on mode, then index, then clg, then reg, so each combination maps to one fixed
    ''' code. For clg 2 to 5, two calls share the code: a setter (taking a month number string, a
    ''' label, a flag string and a mode tag) and then showpaiddet. The codes form a grid. In month
    ''' mode with reg 1, clg 2 uses 1064 + no and each later clg adds 32. Setting reg to 0 adds 16.
    ''' Quarter mode adds 12 to the month code for the same index.
    ''' </summary>
    Public Sub runproj(ByVal no As Integer, ByVal combono As Integer, ByVal reg As Integer)
        ' A runtime error here, including one raised inside a GenReports call, resumes at the next
        ' statement. So a failing setter still lets showpaiddet run, and Me.Close at the end is
        ' still reached.
        On Error Resume Next
        ' combono 1 is month mode. Every other value, including the 2 that Button1_Click produces,
        ' takes the quarter branch further down.
        If combono = 1 Then
            ' no is a ComboBox1 index. The setters get month strings that start at "4" for index
            ' 0, so indices 0 to 8 send "4" to "12" and indices 9 to 11 wrap around to "1", "2"
            ' and "3".
            Select Case no
                ' Index 0 sends "4" with the combined label "April/April - June". The quarter
                ' branch's index 0 passes the same pair, differing only in the "qua" tag and its
                ' codes.
                Case 0
                    ' clg 1 calls showpaiddet with no setter. Its codes are 1026 + no for reg 1
                    ' and 1042 + no otherwise. With the quarter codes this gives the block 1026 to
                    ' 1057, which sits below the 1064-based grid used by clg 2 to 5.
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            ' Month mode, clg 1, reg 1: index 0 gives 1026.
                            GenReports.showpaiddet(1026)
                        Else
                            ' Any reg other than 1 lands here: 1042, which is 16 above the reg 1
                            ' code for the same index.
                            GenReports.showpaiddet(1042)
                        End If
                    Else
                        ' clg 2 goes through settaxreg. In month mode its codes are 1064 + no for
                        ' reg 1 and 1080 + no for reg 0.
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                ' The fourth argument inverts reg: reg 1 sends "0" and reg 0 sends
                                ' "1". The last argument "mon" marks month mode. Together with the
                                ' code, it is what separates this call from the quarter branch's
                                ' call that carries the same label.
                                GenReports.settaxreg("4", "April/April - June", 1064, "0", "mon")
                                ' showpaiddet receives the code just passed to settaxreg. When a
                                ' code changes, both calls in the pair must change together, and
                                ' the setter stays first.
                                GenReports.showpaiddet(1064)
                            Else
                                GenReports.settaxreg("4", "April/April - June", 1080, "1", "mon")
                                GenReports.showpaiddet(1080)
                            End If

                        Else
                            ' clg 3 uses setretfileinfo with codes 1096 + no (reg 1) and 1112 + no
                            ' (reg 0), which are the clg 2 codes plus 32.
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("4", "April/April - June", 1096, "0", "mon")
                                    ' Same pairing as for clg 2: setter first, then showpaiddet
                                    ' with the identical code.
                                    GenReports.showpaiddet(1096)
                                Else
                                    GenReports.setretfileinfo("4", "April/April - June", 1112, "1", "mon")
                                    GenReports.showpaiddet(1112)
                                End If
                            Else
                                ' clg 4 uses setduerep with codes 1128 + no (reg 1) and 1144 + no
                                ' (reg 0).
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("4", "April/April - June", 1128, "0", "mon")
                                        GenReports.showpaiddet(1128)
                                    Else
                                        GenReports.setduerep("4", "April/April - June", 1144, "1", "mon")
                                        GenReports.showpaiddet(1144)
                                    End If
                                Else
                                    ' clg 5 uses setLepRep with codes 1160 + no and 1176 + no.
                                    ' There is no final Else, so a clg outside 1 to 5 calls
                                    ' nothing in GenReports and falls through to Me.Close.
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("4", "April/April - June", 1160, "0", "mon")
                                            GenReports.showpaiddet(1160)
                                        Else
                                            GenReports.setLepRep("4", "April/April - June", 1176, "1", "mon")
                                            GenReports.showpaiddet(1176)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If


                ' Index 1 sends "5" with "May/July - September". Example: clg 4 with reg 0 gives
                ' setduerep("5", ..., 1145, "1", "mon") and then showpaiddet(1145), which is 1144
                ' + 1.
                Case 1
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1027)
                        Else
                            GenReports.showpaiddet(1043)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("5", "May/July - September", 1065, "0", "mon")
                                GenReports.showpaiddet(1065)
                            Else
                                GenReports.settaxreg("5", "May/July - September", 1081, "1", "mon")
                                GenReports.showpaiddet(1081)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("5", "May/July - September", 1097, "0", "mon")
                                    GenReports.showpaiddet(1097)
                                Else
                                    GenReports.setretfileinfo("5", "May/July - September", 1113, "1", "mon")
                                    GenReports.showpaiddet(1113)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("5", "May/July - September", 1129, "0", "mon")
                                        GenReports.showpaiddet(1129)
                                    Else
                                        GenReports.setduerep("5", "May/July - September", 1145, "1", "mon")
                                        GenReports.showpaiddet(1145)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("5", "May/July - September", 1161, "0", "mon")
                                            GenReports.showpaiddet(1161)
                                        Else
                                            GenReports.setLepRep("5", "May/July - September", 1177, "1", "mon")
                                            GenReports.showpaiddet(1177)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                ' Index 2 sends "6" with "June/October - December". Example: clg 3 with reg 1
                ' gives 1096 + 2 = 1098 for both setretfileinfo and showpaiddet.
                Case 2
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1028)
                        Else
                            GenReports.showpaiddet(1044)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("6", "June/October - December", 1066, "0", "mon")
                                GenReports.showpaiddet(1066)
                            Else
                                GenReports.settaxreg("6", "June/October - December", 1082, "1", "mon")
                                GenReports.showpaiddet(1082)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("6", "June/October - December", 1098, "0", "mon")
                                    GenReports.showpaiddet(1098)
                                Else
                                    GenReports.setretfileinfo("6", "June/October - December", 1114, "1", "mon")
                                    GenReports.showpaiddet(1114)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("6", "June/October - December", 1130, "0", "mon")
                                        GenReports.showpaiddet(1130)
                                    Else
                                        GenReports.setduerep("6", "June/October - December", 1146, "1", "mon")
                                        GenReports.showpaiddet(1146)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("6", "June/October - December", 1162, "0", "mon")
                                            GenReports.showpaiddet(1162)
                                        Else
                                            GenReports.setLepRep("6", "June/October - December", 1178, "1", "mon")
                                            GenReports.showpaiddet(1178)
                                        End If
                                    End If
                                End If


                            End If
                        End If
                    End If

                ' Index 3 sends "7" with "July/January - March", the last combined label.
                ' ComboBox2's indices 0 to 3 reuse these same four labels. Example: clg 5 with reg
                ' 0 gives 1176 + 3 = 1179.
                Case 3
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1029)
                        Else
                            GenReports.showpaiddet(1045)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("7", "July/January - March", 1067, "0", "mon")
                                GenReports.showpaiddet(1067)
                            Else
                                GenReports.settaxreg("7", "July/January - March", 1083, "1", "mon")
                                GenReports.showpaiddet(1083)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("7", "July/January - March", 1099, "0", "mon")
                                    GenReports.showpaiddet(1099)

                                Else
                                    GenReports.setretfileinfo("7", "July/January - March", 1115, "1", "mon")
                                    GenReports.showpaiddet(1115)

                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("7", "July/January - March", 1131, "0", "mon")
                                        GenReports.showpaiddet(1131)

                                    Else
                                        GenReports.setduerep("7", "July/January - March", 1147, "1", "mon")
                                        GenReports.showpaiddet(1147)

                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("7", "July/January - March", 1163, "0", "mon")
                                            GenReports.showpaiddet(1163)

                                        Else
                                            GenReports.setLepRep("7", "July/January - March", 1179, "1", "mon")
                                            GenReports.showpaiddet(1179)

                                        End If
                                    End If
                                End If
                            End If


                        End If
                    End If

                ' From index 4 on, the label is a single month name with no paired text, because
                ' the quarter branch has only four cases. Index 4 sends "8" with "August".
                ' Example: clg 2 with reg 1 gives 1064 + 4 = 1068.
                Case 4
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1030)
                        Else
                            GenReports.showpaiddet(1046)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("8", "August", 1068, "0", "mon")
                                GenReports.showpaiddet(1068)
                            Else
                                GenReports.settaxreg("8", "August", 1084, "1", "mon")
                                GenReports.showpaiddet(1084)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("8", "August", 1100, "0", "mon")
                                    GenReports.showpaiddet(1100)
                                Else
                                    GenReports.setretfileinfo("8", "August", 1116, "1", "mon")
                                    GenReports.showpaiddet(1116)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("8", "August", 1132, "0", "mon")
                                        GenReports.showpaiddet(1132)
                                    Else
                                        GenReports.setduerep("8", "August", 1148, "1", "mon")
                                        GenReports.showpaiddet(1148)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("8", "August", 1164, "0", "mon")
                                            GenReports.showpaiddet(1164)
                                        Else
                                            GenReports.setLepRep("8", "August", 1180, "1", "mon")
                                            GenReports.showpaiddet(1180)
                                        End If
                                    End If
                                End If
                            End If


                        End If
                    End If
                ' Index 5 sends "9" with "September". Example: clg 1 with reg 0 gives
                ' showpaiddet(1042 + 5), which is 1047, with no setter call.
                Case 5
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1031)
                        Else
                            GenReports.showpaiddet(1047)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("9", "September", 1069, "0", "mon")
                                GenReports.showpaiddet(1069)
                            Else
                                GenReports.settaxreg("9", "September", 1085, "1", "mon")
                                GenReports.showpaiddet(1085)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("9", "September", 1101, "0", "mon")
                                    GenReports.showpaiddet(1101)
                                Else
                                    GenReports.setretfileinfo("9", "September", 1117, "1", "mon")
                                    GenReports.showpaiddet(1117)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("9", "September", 1133, "0", "mon")
                                        GenReports.showpaiddet(1133)
                                    Else
                                        GenReports.setduerep("9", "September", 1149, "1", "mon")
                                        GenReports.showpaiddet(1149)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("9", "September", 1165, "0", "mon")
                                            GenReports.showpaiddet(1165)
                                        Else
                                            GenReports.setLepRep("9", "September", 1181, "1", "mon")
                                            GenReports.showpaiddet(1181)
                                        End If
                                    End If
                                End If
                            End If


                        End If
                    End If
                ' Index 6 sends "10", the first two-digit month string, with "October". Example:
                ' clg 4 with reg 1 gives 1128 + 6 = 1134.
                Case 6
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1032)
                        Else
                            GenReports.showpaiddet(1048)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("10", "October", 1070, "0", "mon")
                                GenReports.showpaiddet(1070)
                            Else
                                GenReports.settaxreg("10", "October", 1086, "1", "mon")
                                GenReports.showpaiddet(1086)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("10", "October", 1102, "0", "mon")
                                    GenReports.showpaiddet(1102)
                                Else
                                    GenReports.setretfileinfo("10", "October", 1118, "1", "mon")
                                    GenReports.showpaiddet(1118)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("10", "October", 1134, "0", "mon")
                                        GenReports.showpaiddet(1134)
                                    Else
                                        GenReports.setduerep("10", "October", 1150, "1", "mon")
                                        GenReports.showpaiddet(1150)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("10", "October", 1166, "0", "mon")
                                            GenReports.showpaiddet(1166)
                                        Else
                                            GenReports.setLepRep("10", "October", 1182, "1", "mon")
                                            GenReports.showpaiddet(1182)
                                        End If
                                    End If
                                End If
                            End If


                        End If
                    End If
                ' Index 7 sends "11" with "November". Example: clg 3 with reg 0 gives 1112 + 7 =
                ' 1119.
                Case 7
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1033)
                        Else
                            GenReports.showpaiddet(1049)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("11", "November", 1071, "0", "mon")
                                GenReports.showpaiddet(1071)
                            Else
                                GenReports.settaxreg("11", "November", 1087, "1", "mon")
                                GenReports.showpaiddet(1087)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("11", "November", 1103, "0", "mon")
                                    GenReports.showpaiddet(1103)
                                Else
                                    GenReports.setretfileinfo("11", "November", 1119, "1", "mon")
                                    GenReports.showpaiddet(1119)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("11", "November", 1135, "0", "mon")
                                        GenReports.showpaiddet(1135)
                                    Else
                                        GenReports.setduerep("11", "November", 1151, "1", "mon")
                                        GenReports.showpaiddet(1151)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("11", "November", 1167, "0", "mon")
                                            GenReports.showpaiddet(1167)
                                        Else
                                            GenReports.setLepRep("11", "November", 1183, "1", "mon")
                                            GenReports.showpaiddet(1183)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If
                ' Index 8 sends "12" with "December". Example: clg 5 with reg 1 gives 1160 + 8 =
                ' 1168.
                Case 8
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1034)
                        Else
                            GenReports.showpaiddet(1050)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("12", "December", 1072, "0", "mon")
                                GenReports.showpaiddet(1072)
                            Else
                                GenReports.settaxreg("12", "December", 1088, "1", "mon")
                                GenReports.showpaiddet(1088)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("12", "December", 1104, "0", "mon")
                                    GenReports.showpaiddet(1104)
                                Else
                                    GenReports.setretfileinfo("12", "December", 1120, "1", "mon")
                                    GenReports.showpaiddet(1120)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("12", "December", 1136, "0", "mon")
                                        GenReports.showpaiddet(1136)
                                    Else
                                        GenReports.setduerep("12", "December", 1152, "1", "mon")
                                        GenReports.showpaiddet(1152)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("12", "December", 1168, "0", "mon")
                                            GenReports.showpaiddet(1168)
                                        Else
                                            GenReports.setLepRep("12", "December", 1184, "1", "mon")
                                            GenReports.showpaiddet(1184)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If
                ' Index 9 wraps the month string back to "1" with "January", while the code keeps
                ' rising with the index. Example: clg 2 with reg 0 gives 1080 + 9 = 1089.
                Case 9
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1035)
                        Else
                            GenReports.showpaiddet(1051)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("1", "January", 1073, "0", "mon")
                                GenReports.showpaiddet(1073)
                            Else
                                GenReports.settaxreg("1", "January", 1089, "1", "mon")
                                GenReports.showpaiddet(1089)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("1", "January", 1105, "0", "mon")
                                    GenReports.showpaiddet(1105)
                                Else
                                    GenReports.setretfileinfo("1", "January", 1121, "1", "mon")
                                    GenReports.showpaiddet(1121)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("1", "January", 1137, "0", "mon")
                                        GenReports.showpaiddet(1137)
                                    Else
                                        GenReports.setduerep("1", "January", 1153, "1", "mon")
                                        GenReports.showpaiddet(1153)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("1", "January", 1169, "0", "mon")
                                            GenReports.showpaiddet(1169)
                                        Else
                                            GenReports.setLepRep("1", "January", 1185, "1", "mon")
                                            GenReports.showpaiddet(1185)
                                        End If
                                    End If
                                End If
                            End If


                        End If
                    End If
                ' Index 10 sends "2" with "February". Example: clg 1 with reg 1 gives
                ' showpaiddet(1026 + 10), which is 1036.
                Case 10
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1036)
                        Else
                            GenReports.showpaiddet(1052)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("2", "February", 1074, "0", "mon")
                                GenReports.showpaiddet(1074)
                            Else
                                GenReports.settaxreg("2", "February", 1090, "1", "mon")
                                GenReports.showpaiddet(1090)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("2", "February", 1106, "0", "mon")
                                    GenReports.showpaiddet(1106)
                                Else
                                    GenReports.setretfileinfo("2", "February", 1122, "1", "mon")
                                    GenReports.showpaiddet(1122)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("2", "February", 1138, "0", "mon")
                                        GenReports.showpaiddet(1138)
                                    Else
                                        GenReports.setduerep("2", "February", 1154, "1", "mon")
                                        GenReports.showpaiddet(1154)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("2", "February", 1170, "0", "mon")
                                            GenReports.showpaiddet(1170)
                                        Else
                                            GenReports.setLepRep("2", "February", 1186, "1", "mon")
                                            GenReports.showpaiddet(1186)
                                        End If
                                    End If
                                End If
                            End If


                        End If
                    End If
                ' Index 11, the last month case, sends "3" with "March". Example: clg 5 with reg 0
                ' gives 1176 + 11 = 1187, the highest code the month branch produces.
                Case 11
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1037)
                        Else
                            GenReports.showpaiddet(1053)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("3", "March", 1075, "0", "mon")
                                GenReports.showpaiddet(1075)
                            Else
                                GenReports.settaxreg("3", "March", 1091, "1", "mon")
                                GenReports.showpaiddet(1091)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("3", "March", 1107, "0", "mon")
                                    GenReports.showpaiddet(1107)
                                Else
                                    GenReports.setretfileinfo("3", "March", 1123, "1", "mon")
                                    GenReports.showpaiddet(1123)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("3", "March", 1139, "0", "mon")
                                        GenReports.showpaiddet(1139)
                                    Else
                                        GenReports.setduerep("3", "March", 1155, "1", "mon")
                                        GenReports.showpaiddet(1155)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("3", "March", 1171, "0", "mon")
                                            GenReports.showpaiddet(1171)
                                        Else
                                            GenReports.setLepRep("3", "March", 1187, "1", "mon")
                                            GenReports.showpaiddet(1187)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If
            End Select
        Else


            ' Quarter mode: no is a ComboBox2 index, with cases 0 to 3 only. Each case reuses the
            ' month branch's string and label for the same index, but tags the call "qua" and uses
            ' a code 12 higher. For clg 2 to 5, month reg 1 covers base to base + 11, quarter reg
            ' 1 covers base + 12 to base + 15, and reg 0 repeats the pattern 16 higher. Each clg
            ' therefore owns 32 consecutive codes.
            Select Case no
                ' Index 0: for reg 1, clg 1 gives 1038 and clg 2 to 5 give 1076, 1108, 1140 and
                ' 1172. Each reg 0 code is 16 higher, for example 1054 for clg 1.
                Case 0
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1038)
                        Else
                            GenReports.showpaiddet(1054)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                ' Same argument layout as the month calls, with "qua" as the last
                                ' argument. reg 1 still maps to the string "0".
                                GenReports.settaxreg("4", "April/April - June", 1076, "0", "qua")
                                GenReports.showpaiddet(1076)
                            Else
                                GenReports.settaxreg("4", "April/April - June", 1092, "1", "qua")
                                GenReports.showpaiddet(1092)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("4", "April/April - June", 1108, "0", "qua")
                                    GenReports.showpaiddet(1108)
                                Else
                                    GenReports.setretfileinfo("4", "April/April - June", 1124, "1", "qua")
                                    GenReports.showpaiddet(1124)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("4", "April/April - June", 1140, "0", "qua")
                                        GenReports.showpaiddet(1140)
                                    Else
                                        GenReports.setduerep("4", "April/April - June", 1156, "1", "qua")
                                        GenReports.showpaiddet(1156)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("4", "April/April - June", 1172, "0", "qua")
                                            GenReports.showpaiddet(1172)
                                        Else
                                            GenReports.setLepRep("4", "April/April - June", 1188, "1", "qua")
                                            GenReports.showpaiddet(1188)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If
                ' Index 1 passes "5" with "May/July - September". Example: clg 3 with reg 0 gives
                ' 1124 + 1 = 1125.
                Case 1
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1039)
                        Else
                            GenReports.showpaiddet(1055)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("5", "May/July - September", 1077, "0", "qua")
                                GenReports.showpaiddet(1077)
                            Else
                                GenReports.settaxreg("5", "May/July - September", 1093, "1", "qua")
                                GenReports.showpaiddet(1093)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("5", "May/July - September", 1109, "0", "qua")
                                    GenReports.showpaiddet(1109)
                                Else
                                    GenReports.setretfileinfo("5", "May/July - September", 1125, "1", "qua")
                                    GenReports.showpaiddet(1125)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("5", "May/July - September", 1141, "0", "qua")
                                        GenReports.showpaiddet(1141)
                                    Else
                                        GenReports.setduerep("5", "May/July - September", 1157, "1", "qua")
                                        GenReports.showpaiddet(1157)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("5", "May/July - September", 1173, "0", "qua")
                                            GenReports.showpaiddet(1173)
                                        Else
                                            GenReports.setLepRep("5", "May/July - September", 1189, "1", "qua")
                                            GenReports.showpaiddet(1189)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If
                ' Index 2 passes "6" with "June/October - December". Example: clg 4 with reg 1
                ' gives 1140 + 2 = 1142.
                Case 2

                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1040)
                        Else
                            GenReports.showpaiddet(1056)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("6", "June/October - December", 1078, "0", "qua")
                                GenReports.showpaiddet(1078)
                            Else
                                GenReports.settaxreg("6", "June/October - December", 1094, "1", "qua")
                                GenReports.showpaiddet(1094)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("6", "June/October - December", 1110, "0", "qua")
                                    GenReports.showpaiddet(1110)
                                Else
                                    GenReports.setretfileinfo("6", "June/October - December", 1126, "1", "qua")
                                    GenReports.showpaiddet(1126)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("6", "June/October - December", 1142, "0", "qua")
                                        GenReports.showpaiddet(1142)
                                    Else
                                        GenReports.setduerep("6", "June/October - December", 1158, "1", "qua")
                                        GenReports.showpaiddet(1158)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("6", "June/October - December", 1174, "0", "qua")
                                            GenReports.showpaiddet(1174)
                                        Else
                                            GenReports.setLepRep("6", "June/October - December", 1190, "1", "qua")
                                            GenReports.showpaiddet(1190)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If
                ' Index 3 is the last quarter case. Example: clg 5 with reg 0 gives 1188 + 3 =
                ' 1191, the highest code used anywhere in this method.
                Case 3
                    If Me.clg = 1 Then
                        If reg = 1 Then
                            GenReports.showpaiddet(1041)
                        Else
                            GenReports.showpaiddet(1057)
                        End If
                    Else
                        If Me.clg = 2 Then

                            If reg = 1 Then
                                GenReports.settaxreg("7", "July/January - March", 1079, "0", "qua")
                                GenReports.showpaiddet(1079)
                            Else
                                GenReports.settaxreg("7", "July/January - March", 1095, "1", "qua")
                                GenReports.showpaiddet(1095)
                            End If

                        Else
                            If Me.clg = 3 Then
                                If reg = 1 Then
                                    GenReports.setretfileinfo("7", "July/January - March", 1111, "0", "qua")
                                    GenReports.showpaiddet(1111)
                                Else
                                    GenReports.setretfileinfo("7", "July/January - March", 1127, "1", "qua")
                                    GenReports.showpaiddet(1127)
                                End If
                            Else
                                If Me.clg = 4 Then
                                    If reg = 1 Then
                                        GenReports.setduerep("7", "July/January - March", 1143, "0", "qua")
                                        GenReports.showpaiddet(1143)
                                    Else
                                        GenReports.setduerep("7", "July/January - March", 1159, "1", "qua")
                                        GenReports.showpaiddet(1159)
                                    End If
                                Else
                                    If Me.clg = 5 Then
                                        If reg = 1 Then
                                            GenReports.setLepRep("7", "July/January - March", 1175, "0", "qua")
                                            GenReports.showpaiddet(1175)
                                        Else
                                            GenReports.setLepRep("7", "July/January - March", 1191, "1", "qua")
                                            GenReports.showpaiddet(1191)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If

            End Select
        End If
        ' Reached after every branch, including an unmatched index or clg and any error skipped by
        ' On Error Resume Next. The form closes whether or not a GenReports call was made.
        Me.Close()

    End Sub

    Private Sub ComboBox2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.DropDownClosed
        If Me.clg = 1 Then
            If ComboBox2.SelectedIndex = 0 Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves without calling runproj, so clg and the combo selections go unused.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Sets GenReports.Enabled to True before closing; runproj itself never assigns
        ' GenReports.Enabled.
        GenReports.Enabled = True

        Me.Close()
    End Sub
End Class
