Namespace PribetiaReports


''' <summary>
''' enum that lists the reports availiable when interacting
''' With the Defined Report Library
''' </summary>
Public Enum enumREPORTS


    ''' <summary>
    ''' Starts at 1, so the default value 0 matches no report.
    ''' </summary>
    enumREPORTS_AGEDDEBTORS = 1

End Enum

End Namespace
