' Builds one combined report layout out of several separate return layouts, loads it into the
' viewer and passes the viewer to GetPDFFile. On load the form opens the year database and the
' master database, and SetReportFile then works through a ten-digit selection string. For each
' enabled section it opens that return's form, fills its table adapters, gathers its Tmp201A rows,
' and merges the section's data sources, data sets and body into one RDLC string. The merged body
' stacks each section in its own rectangle at a running top offset. The gathered rows are written
' back to Tmp201A before the viewer's adapters are filled, and the merged file is deleted when the
' form closes.
Imports Microsoft.Reporting.WinForms

Public Class RepMerge
    Dim Cl As New Class1
    ''' <summary>
    ''' Folder that holds the layout files. It is derived in RepMerge_Load and must be set before
    ''' SetReportFile reads from it or writes to it.
    ''' </summary>
    Dim eSupportFilePath As String = ""
    ''' <summary>
    ''' Running top position in inches for the next section's rectangle. MakeXmlAddStr adds each
    ''' merged section's SetTopVal to it.
    ''' </summary>
    Dim RectAglTop As Double = 0
    ''' <summary>
    ''' Running total of the heights of sections that were left out. In MakeXmlAddStr it is replaced
    ''' by RectAglTop inside section items when the first selection digit is neither 1 nor 2.
    ''' </summary>
    Dim PrvRectAglTop As Double = 0
    ''' <summary>
    ''' Ten characters, one per section, from position 3 of Class1.Flg onward. A "0" at a position
    ''' turns that section off.
    ''' </summary>
    Dim NewRepFlg As String
    Dim AnnlFlg As Boolean = False
    Dim LumpsumFlg As Boolean = False
    ''' <summary>
    ''' Shared connection to assesses_master.mdb. OpnReturn201, OpnReturn201B, OpnReturn3B and the
    ''' other section methods point their table adapters at it.
    ''' </summary>
    Dim Cn As New OleDb.OleDbConnection
    Dim Cmd As New OleDb.OleDbCommand
    ''' <summary>
    ''' Rows gathered from the Tmp201A table across several forms. Each entry is the row's values
    ''' plus one extra element holding the print flag of the form it came from.
    ''' </summary>
    Private Tmp201A As New ArrayList()
    Private Sub RepMerge_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Errors while closing are ignored so that the layout file below is still deleted.
        Try
            Cmd.Dispose()
            Cn.Close()
        Catch
        End Try

        ' The merged layout is rebuilt at every load, so it is deleted when the form closes.
        ' Here and below, the fourth argument is the default; Mono's three-argument form looks for a folder.
        My.Computer.FileSystem.DeleteFile(eSupportFilePath & "\RepMerge.rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)

    End Sub
    ''' <summary>
    ''' Any failing step here is skipped because of On Error Resume Next. The order matters: the
    ''' connections and flags are set up, the layout is merged while the rows are gathered, the rows
    ''' are written back, and only then are the viewer's data sets filled.
    ''' </summary>
    Private Sub RepMerge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Cl.monthly(Class1.FrDate)
        ' The year database sits in a subfolder named after SelDeal.Yr under SelDeal.mpath. Only
        ' AssessesTableAdapter uses it.
        Dim Cnr As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\" & SelDeal.Yr & "\assesses.mdb")
        Cnr.Open()
        Cn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        Cn.Open()
        Assesses_masterTableAdapter.Connection = Cn
        Assesses_masterTableAdapter.Fill(Assesses_masterDataSet.Assesses_master)
        ' If Tmp201A already exists, the create fails and is skipped, and the delete that follows
        ' empties any rows left over.
        Cmd = New OleDb.OleDbCommand("Create Table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
        Cmd.ExecuteNonQuery()
        Cmd = New OleDb.OleDbCommand("Delete * from Tmp201A", Cn)
        Cmd.ExecuteNonQuery()

        ' Example: with Class1.Flg = 1112 this gives "12", padded to "1200000000". Digit 1 then
        ' turns on the main 201 section, digit 2 turns on 201A, and every other section is off.
        NewRepFlg = Mid(Class1.Flg, 3)
        NewRepFlg = NewRepFlg.ToString().PadRight(10, CChar("0"))
        ' Example: "D:\Tax\Data\2010" becomes "D:\Tax\eSupport\RetFiles". The match ignores case
        ' and uses the first "\DATA". If no "\DATA" is found, Substring throws, the line is
        ' skipped and the path stays "".
        eSupportFilePath = SelDeal.path.Substring(0, SelDeal.path.ToUpper().IndexOf("\DATA")) & "\eSupport\RetFiles"

        ' A leading 7 in Class1.Flg chooses the annual layout set (R205) over the periodic one.
        If Mid(Class1.Flg, 1, 1) = 7 Then AnnlFlg = True
        ' Only the first row of the master table decides whether the lumpsum layouts are used.
        If Assesses_masterDataSet.Tables(0).Rows(0)("LUMPSUM") = 1 Then LumpsumFlg = True
        ' SetReportFile both builds RepMerge.rdlc and, through the section methods, fills the
        ' Tmp201A list. The call below then writes that list back into the emptied table.
        SetReportFile()
        SetTmp201AForPrnt("", False)


        System.Threading.Thread.Sleep(5000)
        ' This loads the file that SetReportFile wrote. The data sets below fill the data sources
        ' that were merged into it.
        ReportViewer1.LocalReport.ReportPath = eSupportFilePath & "\RepMerge.rdlc"
        AssessesTableAdapter.Connection = Cnr
        AssessesTableAdapter.Fill(AssessesDs.Assesses)
        printTableAdapter.Connection = Cn
        printTableAdapter.Fill(printDs.print)
        percprintTableAdapter.Connection = Cn
        percprintTableAdapter.FillBy(percprintDs.percprint)
        Tmp201ATableAdapter.Connection = Cn
        Tmp201ATableAdapter.Fill(Tmp201ADs.Tmp201A)


        Cl.SetReportViewerPrntFlg(Me, Nothing)
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
        ReportViewer1.BringToFront()
        ' The PDF name includes the full Class1.Flg value, prefixed with "PM_".
        GetPDFFile(ReportViewer1, SelDeal.path, "PM_" & CStr(Class1.Flg))


    End Sub
    ''' <summary>
    ''' Merges the enabled sections into RepMerge.Rdlc. Each enabled section calls its Opn method,
    ''' then MakeXmlAddStr with a section code and a height. A disabled section adds its height to
    ''' PrvRectAglTop instead. FlArr collects the merged header, the main items and the trailer, and
    ''' each other array holds one section's rectangle in element 1.
    ''' </summary>
    Public Sub SetReportFile()
        Dim repstr As String = ""
        Dim MeTag As String
        Dim Flg205A As Boolean

        ' Each array has three parts: the text up to and including <Body>, the rectangle-wrapped
        ' report items, and the text from </Body> to the end.
        Dim FlArr As Object() = {"", "", ""}
        Dim Fl3B As Object() = {"", "", ""}
        Dim FlA201 As Object() = {"", "", ""}
        Dim FlB201 As Object() = {"", "", ""}
        Dim FlC201 As Object() = {"", "", ""}
        If AnnlFlg = False Then
            If LumpsumFlg = True Then
                ' For lumpsum, R201 is copied into Tmp201.rdlc unchanged and merged with height 0.
                ' The sections that follow are R202, R202A and R202B.
                My.Computer.FileSystem.CopyFile(eSupportFilePath & "\R201.rdlc", eSupportFilePath & "\Tmp201.rdlc", True)
                MeTag = My.Computer.FileSystem.ReadAllText(eSupportFilePath & "\Tmp201.rdlc")
                repstr = MeTag
                MakeXmlAddStr(repstr, FlArr, "Tmp201.rdlc", FlArr, 1, 0)

                ' In lumpsum mode, position 1 must be 2 (not 1) to include R202. Its rectangle
                ' goes into Fl3B and is later moved into FlArr(1).
                If Mid(NewRepFlg, 1, 1) = 2 Then
                    PrvRectAglTop = 1
                    OpnReturn202()
                    MakeXmlAddStr(repstr, FlArr, "R202.rdlc", Fl3B, 10, 18.62)
                Else
                    PrvRectAglTop = 0
                End If


                ' R202A and R202B reuse the FlA201 and FlB201 slots of the final assembly.
                If Mid(NewRepFlg, 2, 1) = 2 Then
                    OpnReturn201B()
                    MakeXmlAddStr(repstr, FlArr, "R202A.rdlc", FlA201, 11, 5.8)
                Else
                    PrvRectAglTop += 5.8
                End If
                If Mid(NewRepFlg, 3, 1) = 3 Then
                    OpnReturn201A(False)
                    OpnReturn201A(True)
                    MakeXmlAddStr(repstr, FlArr, "R202B.rdlc", FlB201, 12, 5.8)
                Else
                    PrvRectAglTop += 5.8
                End If
            Else

                ' ValTop is how much the main 201 rectangle adds to RectAglTop. It is 0 when the
                ' section is off, in which case its height goes to PrvRectAglTop instead.
                Dim ValTop As Double = 0.0
                If Mid(NewRepFlg, 1, 1) = 1 Then
                    OpnReturn201()
                    ValTop = 46.55
                Else
                    ValTop = 0.0
                    PrvRectAglTop = 46.55
                End If
                Dim repstr201 As String = My.Computer.FileSystem.ReadAllText(eSupportFilePath & "\R201.rdlc")
                percprintTableAdapter.Connection = Cn
                ' The percprint fill is tried after 1 second, then once more after 3 seconds. A
                ' second failure is ignored, and the count below reflects whatever was loaded.
                Try

                    System.Threading.Thread.Sleep(1000)
                    percprintTableAdapter.FillBy(percprintDs.percprint)
                Catch
                    Try
                        System.Threading.Thread.Sleep(3000)
                        percprintTableAdapter.FillBy(percprintDs.percprint)
                    Catch : End Try
                End Try
                ' With no percprint rows, the rectangle5 and rectangle2 blocks are removed from
                ' the 201 layout text and the section height drops from 46.55 to 37. MakeXmlAddStr
                ' picks the same 37 for Rectangle201.
                If percprintBindingSource.Count = 0 Then
                    Call Cl.RemContStrFromRdlc(repstr201, "<Rectangle Name=""rectangle5"">", "</Rectangle>")
                    Call Cl.RemContStrFromRdlc(repstr201, "<Rectangle Name=""rectangle2"">", "</Rectangle>")
                    If Mid(NewRepFlg, 1, 1) = 1 Then
                        ValTop = 37
                    Else
                        PrvRectAglTop = 37
                    End If
                End If

                My.Computer.FileSystem.WriteAllText(eSupportFilePath & "\Tmp201.rdlc", repstr201, False)

                MeTag = My.Computer.FileSystem.ReadAllText(eSupportFilePath & "\Tmp201.rdlc")
                repstr = MeTag
                ' Trace with position 1 = 1 and percprint rows present: 201 gets Top 0, and
                ' RectAglTop becomes 46.55. 201A then gets Top 46.55 and RectAglTop becomes 52.35;
                ' 201B gets 52.35 and it becomes 58.15; 201C gets 58.15 and it becomes 63.65.
                MakeXmlAddStr(repstr, FlArr, "Tmp201.rdlc", FlArr, 1, ValTop)
                If Mid(NewRepFlg, 2, 1) = 2 Then
                    OpnReturn201A(False)
                    OpnReturn201A(True)
                    MakeXmlAddStr(repstr, FlArr, "R201A.rdlc", FlA201, 1, 5.8)
                Else
                    PrvRectAglTop += 5.8
                End If
                If Mid(NewRepFlg, 3, 1) = 3 Then
                    OpnReturn201B()
                    MakeXmlAddStr(repstr, FlArr, "R201B.rdlc", FlB201, 2, 5.8)
                Else
                    PrvRectAglTop += 5.8
                End If
                If Mid(NewRepFlg, 4, 1) = 4 Then
                    OpnReturn201C()
                    MakeXmlAddStr(repstr, FlArr, "R201C.rdlc", FlC201, 3, 5.5)
                Else
                    PrvRectAglTop += 5.5
                End If

            End If
        Else


            ' The annual layout starts from R205.rdlc directly, with no temporary copy. Its main
            ' section is 48.15 inches high.
            Dim repstr205 As String = My.Computer.FileSystem.ReadAllText(eSupportFilePath & "\R205.rdlc")
            repstr = repstr205

            Dim ValTop2 As Double = 0.0
            If Mid(NewRepFlg, 1, 1) = 1 Then
                OpnReturn201()
                ValTop2 = 48.15
            Else
                ValTop2 = 0.0
                PrvRectAglTop = 48.15
            End If
            MakeXmlAddStr(repstr, FlArr, "R205.rdlc", FlArr, 1, ValTop2)

            If Mid(NewRepFlg, 2, 1) = 2 Then
                OpnReturn205A()
                MakeXmlAddStr(repstr, FlArr, "R205A.rdlc", FlA201, 7, 8.19)
            Else
                PrvRectAglTop += 8.19
            End If

        End If

        Dim Fl3BA As Object() = {"", "", ""}
        ' Sections 3B, the two CST annexures and the three statements follow in every mode. Each
        ' compares its digit with its own position number, except position 10.
        If Mid(NewRepFlg, 5, 1) = 5 Then
            OpnReturn3B()
            MakeXmlAddStr(repstr, FlArr, "R3B.rdlc", Fl3BA, 4, 18.7)
        Else
            PrvRectAglTop += 18.7
        End If

        ' When position 6 is on, OpnCstApx12 runs with 0 first and then with 1 below. OpnCstApx12
        ' tags the rows from the 0 run with 5.
        If Mid(NewRepFlg, 6, 1) = 6 Then OpnCstApx12(0)

        Dim FlCstAnx1 As Object() = {"", "", ""}
        If Mid(NewRepFlg, 6, 1) = 6 Then
            OpnCstApx12(1)
            MakeXmlAddStr(repstr, FlArr, "RCSTApx1.rdlc", FlCstAnx1, 5, 7)
        Else
            PrvRectAglTop += 7
        End If

        Dim FlCstAnx2 As Object() = {"", "", ""}
        If Mid(NewRepFlg, 7, 1) = 7 Then
            OpnCstApx12(2)
            MakeXmlAddStr(repstr, FlArr, "RCSTApx2.rdlc", FlCstAnx2, 6, 7)
        Else
            PrvRectAglTop += 7
        End If

        Dim Fl205A As Object() = {"", "", ""}
        If Mid(NewRepFlg, 8, 1) = 8 Then
            ' Cl.SetWinRepToSpec decides whether SpecVAT.Rdlc is merged. Only when it returns True
            ' is the file merged and then deleted from the eSupport folder.
            Flg205A = Cl.SetWinRepToSpec("FormVAT.Txt", "SpecVAT.Rdlc", "VAT STATEMENT")
            If Flg205A = True Then
                MakeXmlAddStr(repstr, FlArr, "SpecVAT.Rdlc", Fl205A, 8, 2)
                My.Computer.FileSystem.DeleteFile(eSupportFilePath & "\SpecVAT.Rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If
        Else
            PrvRectAglTop += 2
        End If

        Dim Fl205B As Object() = {"", "", ""}
        If Mid(NewRepFlg, 9, 1) = 9 Then
            Flg205A = Cl.SetWinRepToSpec("FormCST.Txt", "SpecCST.Rdlc", "CST STATEMENT")

            If Flg205A = True Then
                MakeXmlAddStr(repstr, FlArr, "SpecCST.Rdlc", Fl205B, 9, 2)
                My.Computer.FileSystem.DeleteFile(eSupportFilePath & "\SpecCST.Rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If
        Else
            PrvRectAglTop += 2
        End If

        Dim Fl205LSum As Object() = {"", "", ""}
        ' Position 10 is turned on by the digit 1, not 10.
        If Mid(NewRepFlg, 10, 1) = 1 Then
            Flg205A = Cl.SetWinRepToSpec("FormLump.Txt", "SpecLSum.Rdlc", "LUMPSUM STATEMENT")

            If Flg205A = True Then
                MakeXmlAddStr(repstr, FlArr, "SpecLSum.Rdlc", Fl205LSum, 13, 2)
                My.Computer.FileSystem.DeleteFile(eSupportFilePath & "\SpecLSum.Rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If
        Else
            PrvRectAglTop += 2
        End If
        ' In lumpsum mode, R202 takes the place of the main items, and the lumpsum statement fills
        ' the VAT statement slot. Fl3B and Fl205LSum appear in the assembly below only through
        ' these two assignments.
        If LumpsumFlg = True Then
            FlArr(1) = Fl3B(1)
            Fl205A(1) = Fl205LSum(1)
        End If

        ' FlArr(0) holds the last merged header with all data sources and data sets, and FlArr(2)
        ' holds the text from </Body> on. Section rectangles go between them in fixed order, and
        ' the body height is fixed at 46.86563 inches.
        repstr = FlArr(0).Trim() & vbCrLf & "<ReportItems>" & vbCrLf & FlArr(1).Trim() & vbCrLf & FlA201(1).trim() & vbCrLf & FlB201(1).trim() & vbCrLf & FlC201(1).trim() & vbCrLf & Fl3BA(1).Trim() & vbCrLf & FlCstAnx1(1).trim() & vbCrLf & FlCstAnx2(1).trim() & vbCrLf & Fl205A(1).Trim() & vbCrLf & Fl205B(1).Trim() & vbCrLf & "</ReportItems>" & vbCrLf & "    <Height>46.86563in</Height>" & vbCrLf & "<Style>" & vbCrLf & "<BorderColor>" & vbCrLf & "<Default>Gainsboro</Default>" & vbCrLf & "</BorderColor>" & vbCrLf & "</Style>" & vbCrLf & FlArr(2).Trim()


        My.Computer.FileSystem.WriteAllText(eSupportFilePath & "\RepMerge.Rdlc", repstr, False)
    End Sub
    ''' <summary>
    ''' Merges one layout file into MergeStr and leaves that section's rectangle-wrapped items in
    ''' FlArr(1). RepFlg selects the name prefix, rectangle name and rectangle height. It then
    ''' rebuilds FlMergArr from the updated MergeStr and advances RectAglTop by SetTopVal.
    ''' </summary>
    Public Sub MakeXmlAddStr(ByRef MergeStr As String, ByRef FlMergArr As Object, ByRef FlNm As String, ByRef FlArr As Object, ByVal RepFlg As Integer, ByVal SetTopVal As Double)
        Dim TmpRepStr As String = My.Computer.FileSystem.ReadAllText(eSupportFilePath & "\" & FlNm)

        ' The section's data sources and data sets are inserted into MergeStr, and entries already
        ' present are dropped. FlArr is overwritten in the process and only rebuilt by
        ' AddRectAngleBox below.
        Call SetMergOfTag(MergeStr, FlMergArr, TmpRepStr, FlArr, "<DataSources>", "</DataSources>", "<DataSource Name=", "</DataSource>")
        Call SetMergOfTag(MergeStr, FlMergArr, TmpRepStr, FlArr, "<DataSets>", "</DataSets>", "<DataSet Name=", "</DataSet>")


        ' Each Name=" attribute gets a section prefix so item names from different layouts do not
        ' clash. For example, Name="textbox1" becomes Name="R201Atextbox1" under case 1.
        Select Case RepFlg
            Case 1
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R201A")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle201A", True, 5.8)
            Case 2
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R201B")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle201B", True, 5.8)
            Case 3
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R201C")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle201C", True, 5.5)
            Case 4
                ' For 3B, a filter is placed on the first data set reference after "table7". It
                ' keeps only rows whose SrNo, from character 6 on, evaluates to 3, which is the
                ' flag OpnReturn3B passes to SetTmp201AForPrnt.
                Dim j As Integer = TmpRepStr.IndexOf("table7")
                Dim TestStr As String
                If Not j = -1 Then
                    j = TmpRepStr.IndexOf("<DataSetName>", j)
                    If Not j = -1 Then
                        TestStr = "<Filters>"
                        TestStr &= vbCrLf & "<Filter>"
                        TestStr &= vbCrLf & "<Operator>Equal</Operator>"
                        TestStr &= vbCrLf & "<FilterValues>"
                        TestStr &= vbCrLf & "<FilterValue>= VAL(3)</FilterValue>"
                        TestStr &= vbCrLf & "</FilterValues>"
                        TestStr &= vbCrLf & "<FilterExpression>=val(mid(Fields!SrNo.Value,6))</FilterExpression>"
                        TestStr &= vbCrLf & "</Filter>"
                        TestStr &= vbCrLf & "</Filters>" & vbCrLf
                        ' Mid takes the first j characters, so the filter goes exactly before
                        ' <DataSetName>.
                        TmpRepStr = Mid(TmpRepStr, 1, j) & TestStr & TmpRepStr.Substring(j)
                    End If
                End If

                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R3B")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle3B", True, 18.7)
            Case 5
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""RAnx1")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "RectangleCstA1", True, 7)
            Case 6
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""RAnx2")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "RectangleCstA2", True, 7)
            Case 7
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R205A")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle205A", True, 8.19)
            Case 8
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""VATSTATE")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "RectangleVATSTATE", True, 1)
            Case 9
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""CSTSTATE")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "RectangleCSTSTATE", True, 1)
            Case 10
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R202")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle202", True, 18.62)
            Case 11
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R202A")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle202A", True, 5.8)
            Case 12
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""R202B")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "Rectangle202B", True, 5.8)
            Case 13
                TmpRepStr = TmpRepStr.Replace("Name=""", "Name=""LSUMSTATE")
                Call AddRectAngleBox(TmpRepStr, FlArr, RectAglTop, "RectangleLSUMSTATE", True, 1)


        End Select
        ' This keeps only what lies between the outer <ReportItems> tags, which is the section's
        ' Rectangle element with its Top and Height.
        FlArr(1) = FlArr(1).ToString().Substring(FlArr(1).ToString().IndexOf("<ReportItems>") + "<ReportItems>".Length).Trim()
        FlArr(1) = Mid(FlArr(1), 1, FlArr(1).ToString().LastIndexOf("</ReportItems>")).Trim()
        ' The main rectangle's height follows the mode: 37 or 46.55 for periodic (depending on
        ' percprint rows), 48.15 for annual and 0 for lumpsum. The rectangle is built at Top 0
        ' without a page break.
        If LumpsumFlg = False Then
            If AnnlFlg = False Then
                If percprintBindingSource.Count = 0 Then
                    Call AddRectAngleBox(MergeStr, FlMergArr, 0, "Rectangle201", False, 37)
                Else
                    Call AddRectAngleBox(MergeStr, FlMergArr, 0, "Rectangle201", False, 46.55)
                End If
            Else
                Call AddRectAngleBox(MergeStr, FlMergArr, 0, "Rectangle205", False, 48.15)
            End If
        Else
            Call AddRectAngleBox(MergeStr, FlMergArr, 0, "Rectangle201", False, 0)
        End If


        ' The main items are kept only when position 1 is 1 or 2. Otherwise FlMergArr(1) is
        ' emptied.
        If Mid(NewRepFlg, 1, 1) = 1 Or Mid(NewRepFlg, 1, 1) = 2 Then
            FlMergArr(1) = FlMergArr(1).ToString().Substring(FlMergArr(1).ToString().IndexOf("<ReportItems>") + "<ReportItems>".Length).Trim()
            FlMergArr(1) = Mid(FlMergArr(1), 1, FlMergArr(1).ToString().LastIndexOf("</ReportItems>")).Trim()
        Else
            FlMergArr(1) = ""
            ' Every occurrence of the string form of the skipped height in this section's items is
            ' replaced with the current top.
            FlArr(1) = FlArr(1).ToString().Replace(CStr(PrvRectAglTop), CStr(RectAglTop))
        End If


        ' This must come after the section has been placed, so that the next section starts where
        ' this one ends.
        RectAglTop += SetTopVal
    End Sub
    ''' <summary>
    ''' Opens NForm201 and fills the 201 data sets for the period in Cl.Fdt. In annual mode,
    ''' Class1.Flg is set to 4 while the form is open and restored afterwards. Failing steps are
    ''' skipped.
    ''' </summary>
    Public Sub OpnReturn201()
        On Error Resume Next
        ' The saved value is restored at the end, so callers see Class1.Flg unchanged.
        Dim OnyDupFlgUpd As Double = Class1.Flg

        If AnnlFlg = True Then Class1.Flg = 4
        NForm201.Show()

        Dim Cnp As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\setup.mdb") : Cnp.Open()
        setpathTableAdapter.Connection = Cnp
        setpathTableAdapter.Fill(setupDs.setpath)

        part1TableAdapter.Connection = Cn
        part1TableAdapter.FillBy(Ret201Ds.part1, Cl.Fdt)
        part2TableAdapter.Connection = Cn
        part2TableAdapter.FillBy(Ret201Ds.part2, Cl.Fdt)
        part3TableAdapter.Connection = Cn
        part3TableAdapter.FillBy(Ret201Ds.part3, Cl.Fdt)
        part4TableAdapter.Connection = Cn
        part4TableAdapter.FillBy(Ret201Ds.part4, Cl.Fdt)
        part5TableAdapter.Connection = Cn
        part5TableAdapter.FillBy(Ret201Ds.part5, Cl.Fdt)
        part6TableAdapter.Connection = Cn
        part6TableAdapter.FillBy(Ret201Ds.part6, Cl.Fdt)
        anxTableAdapter.Connection = Cn
        anxTableAdapter.FillBy(Ret201Ds.anx, Cl.Fdt)
        anx3TableAdapter.Connection = Cn
        anx3TableAdapter.FillBy(Ret201Ds.anx3, Cl.Fdt)
        general1TableAdapter.Connection = Cn
        general1TableAdapter.FillBy(Ret201Ds.general1, Cl.Fdt)

        perc201TableAdapter.Connection = Cn
        perc201TableAdapter.FillBy(Perc201Ds.perc201, Cl.Fdt)
        challanTableAdapter.Connection = Cn

        ' Annual mode loads all challans, and otherwise only those for Cl.Fdt.
        If AnnlFlg = True Then
            challanTableAdapter.Fill(ChalDs.challan)
        Else
            challanTableAdapter.FillBy(ChalDs.challan, Cl.Fdt)
        End If

        System.Threading.Thread.Sleep(3000)


        Tmp205TableAdapter.Connection = Cn
        Tmp205TableAdapter.Fill(Temp205Ds.Tmp205)


        NForm201.Close()
        Class1.Flg = OnyDupFlgUpd
    End Sub
    ''' <summary>
    ''' Has two modes. With GetFlg True it waits 5 seconds, copies every Tmp201A row into the list
    ''' tagged with PrntFlg, and empties the table. With GetFlg False it recreates and empties the
    ''' table, then reinserts every gathered row. Callers pass integers, which become strings such
    ''' as "3".
    ''' </summary>
    Public Sub SetTmp201AForPrnt(ByVal PrntFlg As String, Optional ByVal GetFlg As Boolean = True)
        Tmp201ATableAdapter.Connection = Cn
        If GetFlg = True Then
            System.Threading.Thread.Sleep(5000)
            Cmd = New OleDb.OleDbCommand("Select * from Tmp201A", Cn)
            Dim Cdr As OleDb.OleDbDataReader = Cmd.ExecuteReader

            While Cdr.Read
                Try
                    Dim sAlData As Object() = New Object(Cdr.FieldCount - 1) {}
                    Cdr.GetValues(sAlData)
                    ' ReDim Preserve with the old length as the upper bound adds one slot. With 14
                    ' columns, the flag lands at index 14.
                    ReDim Preserve sAlData(sAlData.Length)
                    sAlData(sAlData.Length - 1) = PrntFlg
                    Tmp201A.Add(sAlData)
                Catch
                End Try
            End While
            Cdr.Close()
            Cmd.Dispose()
            ' Emptying the table keeps the next form's rows apart from the ones already gathered.
            Cmd = New OleDb.OleDbCommand("Delete * from Tmp201A", Cn)
            Cmd.ExecuteNonQuery()
        Else
            Try
                ' An error from creating a table that already exists is ignored. The delete below
                ' still runs.
                Cmd = New OleDb.OleDbCommand("create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
                Cmd.ExecuteNonQuery()
            Catch
            End Try
            Cmd = New OleDb.OleDbCommand("Delete * from Tmp201A", Cn)
            Cmd.ExecuteNonQuery()
            For counter As Integer = 0 To Tmp201A.Count - 1
                ' Example: SrNo "12" and flag 3 give "12   3    ". From character 6 on this reads
                ' "3    ", which val turns into 3, as the 3B filter expects.
                Dim SrNo As String = Tmp201A(counter)(0).ToString().PadRight(5) & Tmp201A(counter)(14).ToString().PadRight(5)
                ' List indexes are passed in the InsertQuery parameter order, not the column
                ' order. For example, InvDate (index 2) follows GTot (index 10).
                Tmp201ATableAdapter.InsertQuery((SrNo), (Tmp201A(counter)(1).ToString()), (Tmp201A(counter)(4).ToString()), (Tmp201A(counter)(5).ToString()), (Tmp201A(counter)(6).ToString()), CDec(Val(Tmp201A(counter)(7).ToString())), (CDec(Val(Tmp201A(counter)(8).ToString()))), (CDec(Val(Tmp201A(counter)(10).ToString()))), (Tmp201A(counter)(2).ToString()), (CDec(Val(Tmp201A(counter)(3).ToString()))), (Tmp201A(counter)(11).ToString()), (Tmp201A(counter)(12).ToString()), CDec(Val(Tmp201A(counter)(13).ToString())))

            Next
        End If

    End Sub
    ''' <summary>
    ''' NForm201A is opened twice by SetReportFile, first without gathering and then with
    ''' GetEntryFlg True. Rows from the second opening are tagged 1.
    ''' </summary>
    Public Sub OpnReturn201A(ByVal GetEntryFlg As Boolean)
        On Error Resume Next
        NForm201A.Show()
        If GetEntryFlg = True Then SetTmp201AForPrnt(1)
        NForm201A.Close()
    End Sub
    ''' <summary>
    ''' Opens Form205A and fills the production master and capacity data sets on the shared
    ''' connection, skipping any failing step.
    ''' </summary>
    Public Sub OpnReturn205A()
        On Error Resume Next
        Form205A.Show()


        production_masterTableAdapter.Connection = Cn
        production_masterTableAdapter.Fill(ProdMastDs.production_master)

        production_capacityTableAdapter.Connection = Cn
        production_capacityTableAdapter.Fill(ProdCapDS.production_capacity)

        Form205A.Close()
    End Sub
    ''' <summary>
    ''' Waits 3 seconds before filling Tmp201B and retries once after another 3 seconds. A second
    ''' failure is not caught here and goes back to the caller.
    ''' </summary>
    Public Sub OpnReturn201B()
        NForm201B.Show()
        System.Threading.Thread.Sleep(3000)
        Tmp201BTableAdapter.Connection = Cn
        Try
            Tmp201BTableAdapter.Fill(Tmp201BDs.Tmp201B)
        Catch
            System.Threading.Thread.Sleep(3000)
            Tmp201BTableAdapter.Fill(Tmp201BDs.Tmp201B)
        End Try
        NForm201B.Close()
    End Sub
    ''' <summary>
    ''' Class1.FrDate is switched to a period code while NForm201C is open, its rows are gathered
    ''' with flag 6, and the original value is restored.
    ''' </summary>
    Public Sub OpnReturn201C()
        On Error Resume Next
        Dim TmpFrDate As String = Class1.FrDate
        ' Months 4–6, 7–9, 10–12 and 1–3 map to 21, 22, 23 and 24. Codes 21–22 map to 51 and 23–24
        ' to 52. Example: month 8 becomes 22. Other values stay as they are.
        Select Case Class1.FrDate
            Case 4, 5, 6
                Class1.FrDate = 21
            Case 7, 8, 9
                Class1.FrDate = 22
            Case 10, 11, 12
                Class1.FrDate = 23
            Case 1, 2, 3
                Class1.FrDate = 24
            Case 21, 22
                Class1.FrDate = 51
            Case 23, 24
                Class1.FrDate = 52
        End Select

        NForm201C.Show()
        SetTmp201AForPrnt(6)
        NForm201C.Close()
        Class1.FrDate = TmpFrDate

    End Sub
    ''' <summary>
    ''' Opens CST3B, fills the 3B and TIN data sets, and gathers its Tmp201A rows with flag 3 for
    ''' the R3B filter.
    ''' </summary>
    Public Sub OpnReturn3B()
        On Error Resume Next
        CST3B.Show()

        ret3BTableAdapter.Connection = Cn
        ret3BTableAdapter.Fill(Ret3B._ret3B, Cl.Fdt)

        tinnoTableAdapter.Connection = Cn
        tinnoTableAdapter.FillBy(TinNoDs.tinno)

        SetTmp201AForPrnt(3)
        CST3B.Close()
    End Sub
    ''' <summary>
    ''' AnxFlg 1 and 2 set Class1.Flg to 43 and 44 while CstAppx12 is open. AnxFlg 0 leaves it
    ''' unchanged. The saved value is restored at the end.
    ''' </summary>
    Public Sub OpnCstApx12(ByVal AnxFlg As Integer)
        On Error Resume Next
        Dim TmpFlg As Double = Class1.Flg
        If AnxFlg = 1 Then
            Class1.Flg = 43
        ElseIf AnxFlg = 2 Then
            Class1.Flg = 44
        End If
        CstAppx12.Show()

        ' Annex 1 rows are tagged 4, and any other AnxFlg value, including 0, tags them 5.
        SetTmp201AForPrnt(IIf(AnxFlg = 1, 4, 5))
        CstAppx12.Close()
        Class1.Flg = TmpFlg
    End Sub
    ''' <summary>
    ''' Takes the contents between StartTag and EndTag in FlStr without the tags themselves, and
    ''' inserts them into MergStr just before MergStr's first EndTag, so they follow the existing
    ''' entries. Any error leaves the strings as they were at that point.
    ''' </summary>
    Public Sub SetMergOfTag(ByRef MergStr As String, ByRef MergStrArr As Object, ByRef FlStr As String, ByRef FlArr As Object, ByVal StartTag As String, ByVal EndTag As String, ByVal StartTag2 As String, ByVal EndTag2 As String)
        Try
            FlArr = GetXmlTagIn3Part(FlStr, StartTag, EndTag)

            FlArr(1) = FlArr(1).replace(StartTag, "")
            FlArr(1) = FlArr(1).replace(EndTag, "").Trim()

            ' With an empty end tag, part 0 is everything before EndTag and part 2 starts at
            ' EndTag.
            MergStrArr = GetXmlTagIn3Part(MergStr, EndTag, "")
            MergStr = MergStrArr(0) & vbCrLf & FlArr(1) & vbCrLf & MergStrArr(2)

            Call ChkDuplDataSrc(MergStr, FlArr(1), StartTag2, EndTag2)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Removes data source or data set entries that the newly inserted block repeats. It works line
    ''' by line: each line starting with StTagStr marks one entry.
    ''' </summary>
    Public Sub ChkDuplDataSrc(ByRef OrgStr As String, ByRef SubStr As String, ByVal StTagStr As String, ByVal EndTagStr As String)
        ' The text goes through a temporary file only so it can be split into lines.
        My.Computer.FileSystem.WriteAllText(eSupportFilePath & "\TmpFl.Txt", SubStr, False)
        Dim sampleArray() As Object = System.IO.File.ReadAllLines(eSupportFilePath & "\TmpFl.Txt")
        My.Computer.FileSystem.DeleteFile(eSupportFilePath & "\TmpFl.Txt", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)

        Dim i As Integer
        Dim IndInStPart As Integer = 0
        Dim IndInEndPart As Integer = 0
        For i = 0 To sampleArray.Length - 1
            Try
                If Mid(sampleArray(i).ToString().Trim(), 1, StTagStr.Length) = StTagStr Then
                    IndInStPart = OrgStr.IndexOf(sampleArray(i))
                    ' The second occurrence is searched for because the first is the entry already
                    ' in the merged text, and the newly inserted copy comes after it. A name found
                    ' only once is left alone.
                    IndInStPart = OrgStr.IndexOf(sampleArray(i), IndInStPart + 1)
                    If Not IndInStPart = -1 Then
                        IndInEndPart = OrgStr.IndexOf(EndTagStr, IndInStPart + 1)
                        If Not IndInEndPart = -1 Then
                            ' The repeated entry is cut out from its opening line through the end
                            ' of the next EndTagStr.
                            OrgStr = Mid(OrgStr, 1, IndInStPart) & OrgStr.Substring(IndInEndPart + EndTagStr.Length)
                        End If
                    End If
                End If
            Catch : End Try
        Next
    End Sub

    ''' <summary>
    ''' FlStr is passed by value, so the result comes back only in FlArr. Part 0 ends with
    ''' &lt;Body&gt;, part 2 starts at &lt;/Body&gt;, and part 1 holds the body's items wrapped in
    ''' one named rectangle with the given Top, Height and optional page break. Errors are ignored.
    ''' </summary>
    Public Sub AddRectAngleBox(ByVal FlStr As String, ByRef FlArr As Object, ByVal RectAnglTop As Double, ByVal RectAglNm As String, Optional ByVal PageBrk As Boolean = False, Optional ByVal RectAglHght As Double = 0)
        Try
            FlStr = FlStr.Trim()
            FlArr = GetXmlTagIn3Part(FlStr, "<Body>", "</Body>")
            Dim Ind As Integer = 0
            ' Splitting at <Body> removes the tag from part 0, so it is added back here.
            FlArr(Ind) += vbCrLf & "<Body>"


            ' Everything up to and including the body's first <ReportItems> is dropped and
            ' replaced by an outer ReportItems, the Rectangle opening and an inner ReportItems.
            FlArr(1) = vbCrLf & "    <ReportItems>" & vbCrLf & "      <Rectangle Name=""" & RectAglNm & """>" & vbCrLf & IIf(PageBrk = True, "        <PageBreakAtStart>true</PageBreakAtStart>", "") & vbCrLf & "        <ReportItems>" & vbCrLf & FlArr(1).ToString().Substring(FlArr(1).ToString().IndexOf("<ReportItems>", 0) + "<ReportItems>".Length)
            FlArr(0) = FlArr(0).Trim()
            FlArr(1) = FlArr(1).Trim()
            FlArr(1) = Mid(FlArr(1), 1, FlArr(1).ToString().LastIndexOf("</ReportItems>")) & vbCrLf & "</ReportItems>"
            Ind = 1
            ' Top and Height are written in inches after the inner ReportItems closes, and this
            ' completes the Rectangle and the outer ReportItems.
            FlArr(Ind) += vbCrLf & "<Top>" & RectAnglTop & "in</Top>" & vbCrLf & "<Height>" & RectAglHght & "in</Height>" & vbCrLf & "</Rectangle>" & vbCrLf & "</ReportItems>"
            FlStr = FlArr(0) & vbCrLf & FlArr(1) & vbCrLf & FlArr(2)

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Splits FlStr into the text before StartTag, the text from StartTag to EndTag, and the text
    ''' from EndTag on, all trimmed. If StartTag is missing, Mid gets a negative length and throws,
    ''' so all three parts stay "".
    ''' </summary>
    Public Function GetXmlTagIn3Part(ByVal FlStr As String, ByVal StartTag As String, Optional ByVal EndTag As String = "") As Object()
        Dim Ind, Ind2 As Integer
        Dim vFruits() As Object = {"", "", ""}
        Try
            Ind = FlStr.IndexOf(StartTag)
            Ind2 = FlStr.IndexOf(EndTag)
            ' Mid counts from 1 and IndexOf from 0, so each Mid cut here falls one character
            ' before the tag that was found.
            vFruits(0) = Mid(FlStr, 1, Ind).Trim()
            If Not EndTag = "" Then
                vFruits(1) = Mid(FlStr, Ind, Ind2 - Ind).Trim()
                vFruits(2) = Mid(FlStr, Ind2).Trim()
            Else
                ' With no end tag the middle part stays "", and Substring cuts exactly at
                ' StartTag.
                vFruits(2) = FlStr.Substring(Ind).Trim()
            End If
        Catch
        End Try
        Return vFruits

    End Function

    ''' <summary>
    ''' Opens Form202 and fills F202_1 and the challans in the same way as OpnReturn201: all
    ''' challans in annual mode, otherwise only those for Cl.Fdt.
    ''' </summary>
    Public Sub OpnReturn202()
        On Error Resume Next
        Form202.Show()
        Dim Cnp As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\setup.mdb") : Cnp.Open()
        F202_1TableAdapter.Connection = Cn
        F202_1TableAdapter.FillBy(F202Ds.F202_1, Cl.Fdt)
        challanTableAdapter.Connection = Cn
        If AnnlFlg = True Then
            challanTableAdapter.Fill(ChalDs.challan)
        Else
            challanTableAdapter.FillBy(ChalDs.challan, Cl.Fdt)
        End If
        Form202.Close()
    End Sub

End Class
