''' <summary>
''' Values shared by the forms: the tab counters, the help page locations and the copy of a
''' configuration that the function-key printout reads.
''' </summary>
Module Globals
    Public Readcount As Integer
    Public Newcount As Integer
    Public Wizardcount As Integer
    Public HTMLsource As String
    Public HTMLlocation As String
    Public TEMPCONFIG(5120) As Byte
End Module
