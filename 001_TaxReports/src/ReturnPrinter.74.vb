' Builds the Form 101F declaration page line by line through addline, mixing fixed declaration
' text with three values read from Printft3t, Printft1t and Printft4t. The line counters are reset
' first, then Initialize and addtoplines run before any body text is added. The printer codes for
' bold, underline and double width are switched on and off around each highlighted value.
Imports VB = Microsoft.VisualBasic
Partial Public Class ReturnPrinter

    Sub Form101F()

        ' Errors from any helper are ignored, so the remaining lines are still added even if an
        ' earlier step fails.
        On Error Resume Next
        ' The counters are reset before Initialize and addtoplines so this form does not continue
        ' the previous form's counts.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(" ")

        ' The codes close in reverse order of opening, so only the title text is double width,
        ' bold and underlined.
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 101F" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline("         ")
        addline("         ")
        addline("         ")
        addline("         ")
        bname = Printft3t
        ' Padding to 57 happens before the codes wrap the name, so the codes do not count toward
        ' that width.
        bname = BoldOn & UnderlineOn & padright(bname, 57) & UnderlineOff & BoldOff
        addline("    (1)  I, " & bname & " of")

        addline("         the above enterprise declare that information of all the -")
        addline("         (i)   properties")
        addline("         (ii)  bank accounts")
        addline("         held severally and jointly in the name of  properietor / each ")
        addline("         partners / each members of HUF  / each  directors of company /")
        addline("         each  members  of the managing committee  of the association /")
        addline("         person having any interest in  the  business  in Gujarat State")
        addline("         or outside Gujarat State have been mentioned in  Form 101.")
        addline("         ")
        addline("         ")
        addline("    (2)  I further declare that no information  as  referred  above has")
        addline("         been hidden and any change occurs in future  shall be informed")
        addline("         to the registering authority in presribed time.")
        addline("         ")
        addline("         ")
        addline("    (3)  I am well aware about the action of prosecution by registering")
        addline("         authority and the penalty  and  punishment  for the offence of")
        addline("         hiding any such and information which is found in future.")
        addline("     ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(Space(38) & "___________________________________")
        addline(Space(38) & "       Signature and Status")
        ' bname is reused for the date, padded to 10, and bname8 holds the status, padded to 32.
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

        bname8 = Printft4t
        bname8 = BoldOn & UnderlineOn & padright(bname8, 32) & UnderlineOff & BoldOff

        addline("    Date  : " & bname & Space(5) & "Status   : " & bname8)
        addline(" ")

        ' A 74-dash rule closes the page.
        addline(StrDup(74, "-"))

    End Sub
End Class
