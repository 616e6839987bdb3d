''' <summary>
''' Tests the main form, the file-data dialog and the name helpers through the default form
''' instances, so all tests share one main form and its fields. The constructor writes a two-line
''' names file and shows the main form. OpenFileData clicks the main button and runs its checks
''' inside the dialog's Shown handler, because ShowDialog blocks until the dialog closes. Any
''' failure caught there is thrown again after the click returns.
''' </summary>
Public Class NmrTests

    Private ReadOnly Main As DRADEREX_NmrMain = My.Forms.DRADEREX_NmrMain

    Public Sub New()
        ' The names file where ReadVelraLinNmrDataFile reads it under MONO_IOMAP=all
        Directory.CreateDirectory("C:/Health/DRADEREX_NmrProPC")
        File.WriteAllLines("C:/Health/DRADEREX_NmrProPC/VelraLinNmrDataFile.Txt", {"ZELMA,  DOB1: =  5/20/1946", "MAY WREN ASHFORD,  DOB1: =  10/2/1990"})
        Main.Show()
    End Sub

    ' Clicks the main window's button; Chosen acts on the dialog once it is shown.
    Private Sub OpenFileData(Chosen As Action(Of DRADEREX_NmrFileData))
        ' The button shows this same default instance, so the handler added here fires on the
        ' dialog that actually opens.
        Dim Dialog As DRADEREX_NmrFileData = My.Forms.DRADEREX_NmrFileData
        Dim Failure As Exception = Nothing
        AddHandler Dialog.Shown, Sub()
                                     Try
                                         Chosen(Dialog)
                                     Catch Ex As Exception
                                         ' Closing ends the modal loop, so PerformClick returns
                                         ' and the failure is thrown again instead of the test
                                         ' hanging.
                                         Failure = Ex
                                         Dialog.Close()
                                     End Try
                                 End Sub
        Main.DRADEREX_NmrMain_FileData.PerformClick()
        If Failure IsNot Nothing Then Throw New Exception("In the dialog", Failure)
    End Sub

    Private Sub Choose(Item As String)
        OpenFileData(Sub(Dialog)
                         Dialog.DRADEREX_NmrNamesList.SelectedItem = Item
                         Dialog.DRADEREX_NmrFileData_OK_Click(Nothing, EventArgs.Empty)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ButtonListsDesignerNamesAndEachFileLineOnEveryOpening()
        ' A fresh, unshown instance gives the baseline count of items, and each opening must add
        ' exactly the two file lines on top of it.
        Dim DesignerCount = New DRADEREX_NmrFileData().DRADEREX_NmrNamesList.Items.Count
        ' Two openings catch file lines piling up from one opening to the next.
        For Opening = 1 To 2
            Dim Shown As Boolean, Allowed As Integer, Names As New List(Of String)
            OpenFileData(Sub(Dialog)
                             Shown = Dialog.Visible
                             Allowed = Dialog.NmrNmbrAllow
                             Names.AddRange(Dialog.DRADEREX_NmrNamesList.Items.Cast(Of String))
                             Dialog.Close()
                         End Sub)
            Assert.True(Shown)
            Assert.Equal(2, Allowed)
            Assert.Equal(DesignerCount + 2, Names.Count)
            ' Single fails if the line appears twice.
            Assert.Single(Names, "ZELMA,  DOB1: =  5/20/1946")
        Next
    End Sub

    <Fact>
    Public Sub CancelClosesDialogOnACleanReadingWithMainShown()
        Main.FULLNME = "ZELMA"
        Main.NmeCount = 1
        Dim Dialog As DRADEREX_NmrFileData = Nothing
        OpenFileData(Sub(Shown)
                         Dialog = Shown
                         Shown.CancelButton.PerformClick()
                     End Sub)
        Assert.False(Dialog.Visible)
        Assert.True(Main.Visible)
        ' The fields set before opening must come back blank and zero, as ZEROBASEVARS leaves
        ' them.
        Assert.Equal("", Main.FULLNME)
        Assert.Equal(0, Main.NmeCount)
    End Sub

    <Fact>
    Public Sub OkTakesChosenNameIntoReadingShownOnChoice()
        ' With nothing selected, OK must leave the reading empty and must not show the choice
        ' form.
        Choose(Nothing)
        Assert.Equal("", Main.FULLNME)
        Assert.False(My.Forms.DRADEREX_NmrChoice.Visible)
        Choose("AARON CHARLES RODGERS,  DOB1: =  12/2/1983")
        Assert.Equal("AARON CHARLES RODGERS", Main.FULLNME)
        Assert.Equal("AARON CHARLES RODGERS", Main.ReadNme)
        Assert.Equal("AARON", Main.FRSTNME)
        Assert.Equal(#12/2/1983#, Main.NmrDOB1)
        Assert.Equal(3, Main.NmeCount)
        Assert.Equal("RODGERS", Main.LASTNME)
        Assert.Equal(1983, Main.DOB1Yr)
        ' Subtracting the dates gives a TimeSpan whose whole days should match the DateDiff count
        ' from CalcDOB1YrNmrDays.
        Assert.Equal(CLng((Today - #12/2/1983#).TotalDays), Main.NmrDays)
        Assert.Equal(1, Main.ReadInitial)
        Assert.Contains("Full name: AARON CHARLES RODGERS", My.Forms.DRADEREX_NmrChoice.DRADEREX_NmrChoice_Reading.Text)
        ' The reading text is rebuilt only when the choice form becomes visible, so these checks
        ' need this second OK to hide and show it again.
        Choose("ZELMA,  DOB1: =  5/20/1946")
        Assert.True(My.Forms.DRADEREX_NmrChoice.Visible)
        Assert.Contains("First name: ZELMA", My.Forms.DRADEREX_NmrChoice.DRADEREX_NmrChoice_Reading.Text)
        Assert.Contains("Names: 1", My.Forms.DRADEREX_NmrChoice.DRADEREX_NmrChoice_Reading.Text)
    End Sub

    <Fact>
    Public Sub SeparateCountAndCalcDOB1YrNmrDays()
        ' A name with no spaces splits into one part, which is both the only name and the last
        ' name.
        Main.FULLNME = "ZELMA"
        My.Forms.DRADEREX_NmrEntr.SeparateCount()
        Assert.Equal(1, Main.NmeCount)
        Assert.Equal("ZELMA", Main.LASTNME)
        Main.FULLNME = "WALTER K FENNIMORE"
        My.Forms.DRADEREX_NmrEntr.SeparateCount()
        Assert.Equal(3, Main.NmeCount)
        Assert.Equal("FENNIMORE", Main.LASTNME)
        ' Going 400 days back, DOB1Yr is that date's year and NmrDays is 400.
        Main.NmrDOB1 = Today.AddDays(-400)
        Main.CalcDOB1YrNmrDays()
        Assert.Equal(Today.AddDays(-400).Year, Main.DOB1Yr)
        Assert.Equal(400, Main.NmrDays)
    End Sub

End Class
