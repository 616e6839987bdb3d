''' <summary>
''' Holds the reading that the other forms share, in public fields, and offers helpers over it.
''' ZEROBASEVARS blanks every field, and CalcDOB1YrNmrDays derives the birth year and day count from
''' NmrDOB1. The file-data button fills the dialog from the names file, shows it modally, then
''' disposes it.
''' </summary>
Public Class DRADEREX_NmrMain

    Public WhichIntrp As String  'Name of the form shown now
    ' The reading, set from the names file or calculated from it
    Public IntrpName1 As String
    Public FULLNME As String
    Public ReadNme As String
    Public FRSTNME As String
    Public LASTNME As String
    Public NmeCount As Integer
    Public NmrDOB1 As Date
    Public DOB1Yr As Integer
    Public NmrDays As Long
    Public ReadInitial As Integer

    Public Sub HideWhichIntrp()
        ' When no open form has this name, the null-conditional skips Hide instead of failing.
        Application.OpenForms(WhichIntrp)?.Hide()
    End Sub

    Public Sub ZEROBASEVARS()
        IntrpName1 = ""
        FULLNME = ""
        ReadNme = ""
        FRSTNME = ""
        LASTNME = ""
        NmeCount = 0
        NmrDOB1 = Nothing
        DOB1Yr = 0
        NmrDays = 0
        ReadInitial = 0
    End Sub

    Public Sub CalcDOB1YrNmrDays()
        DOB1Yr = NmrDOB1.Year
        ' Counts whole calendar days from the birth date up to today; 400 days back gives 400.
        NmrDays = DateDiff(DateInterval.Day, NmrDOB1, Today)
    End Sub

    Private Sub DRADEREX_NmrMain_FileData_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrMain_FileData.Click
        DRADEREX_NmrFileData.ReadVelraLinNmrDataFile()
        DRADEREX_NmrFileData.ShowDialog()
        DRADEREX_NmrFileData.Dispose()
    End Sub

End Class
