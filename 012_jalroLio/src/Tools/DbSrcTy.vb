' Numbers four named path kinds 1 to 4; value 0 matches none.
Imports System.Windows.Forms

Namespace Tools
    Public Enum DbSrcTy
        EXEPATH = 1
        DATAPATH = 2
        COMPPATH = 3
        YEARPATH = 4
    End Enum
End Namespace
