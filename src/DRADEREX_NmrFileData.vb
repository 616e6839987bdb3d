Imports System.IO

Public Class DRADEREX_NmrFileData

    Public Shared NmrStrngData As String  'names data obtained from VelraLinNmrDataFile.Txt data
    Public Shared IntLocatn As Integer
    Public NmrNmbrAllow As Integer

    Public Sub DRADEREX_NmrFileData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DRADEREX_NmrMain.HideWhichIntrp()
        DRADEREX_NmrMain.WhichIntrp = "DRADEREX_NmrFileData"
        DRADEREX_NmrMain.ZEROBASEVARS()
    End Sub

    Public Sub DRADEREX_NmrFileData_OK_Click(sender As Object, e As EventArgs) Handles DRADEREX_NmrFileData_OK.Click
        Me.DialogResult = DialogResult.OK
        ' The sequence of code is important. So pay attention ! 
        DRADEREX_NmrMain.IntrpName1 = ""
        '  Get full name
        IntLocatn = InStr(DRADEREX_NmrNamesList.Text, ",")
        ' Left takes the characters before the comma; with no name chosen, OK reads nothing.
        If IntLocatn = 0 Then Exit Sub
        DRADEREX_NmrMain.IntrpName1 = Strings.Left(DRADEREX_NmrNamesList.Text, IntLocatn - 1)
        DRADEREX_NmrMain.FULLNME = DRADEREX_NmrMain.IntrpName1
        DRADEREX_NmrMain.ReadNme = DRADEREX_NmrMain.IntrpName1
        '  Get first name
        IntLocatn = InStr(DRADEREX_NmrNamesList.Text, " ")
        DRADEREX_NmrMain.FRSTNME = " "
        ' The first space of the item lies inside the name part, so its position also holds within
        ' IntrpName1.
        DRADEREX_NmrMain.FRSTNME = Strings.Left(DRADEREX_NmrMain.IntrpName1, IntLocatn - 1)
        ' Mid from Length-9 keeps the last 10 characters, e.g. "  2/20/1942" gives " 2/20/1942",
        ' so the date must end the item text.
        DRADEREX_NmrMain.NmrDOB1 = CDate(Mid(DRADEREX_NmrNamesList.Text, DRADEREX_NmrNamesList.Text.Length() - 9))
        ' Reading from either standard entry - which includes Delimiter Count or from Names file data with Format DateTime
        DRADEREX_NmrEntr.SeparateCount()
        DRADEREX_NmrMain.ReadInitial = 1
        DRADEREX_NmrMain.CalcDOB1YrNmrDays()
        DRADEREX_NmrChoice.Show()
    End Sub

    Public Sub DRADEREX_NmrFileData_Cncl_Click_1(sender As Object, e As EventArgs) Handles DRADEREX_NmrFileData_Cncl.Click
        Me.DialogResult = DialogResult.Cancel
        DRADEREX_NmrMain.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds each file line to the sorted list, after the designer items, counting them in
    ''' NmrNmbrAllow.
    ''' </summary>
    Public Sub ReadVelraLinNmrDataFile()
        Dim SR1 As StreamReader
        NmrNmbrAllow = 0
        SR1 = New StreamReader("C:\Health\DRADEREX_NmrProPC\VelraLinNmrDataFile.Txt")
        NmrStrngData = SR1.ReadLine()
        Do While NmrStrngData IsNot Nothing
            DRADEREX_NmrNamesList.Items.Add(NmrStrngData)
            NmrNmbrAllow = NmrNmbrAllow + 1
            NmrStrngData = SR1.ReadLine()
        Loop
        SR1.Close()
    End Sub

End Class
