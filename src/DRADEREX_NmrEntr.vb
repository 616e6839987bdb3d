Public Class DRADEREX_NmrEntr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Separates FULLNME at its spaces into the separate names, keeping their count and the last name.
    ''' </summary>
    Public Sub SeparateCount()
        Dim SeparateNmes() As String = Split(DRADEREX_NmrMain.FULLNME, " ")
        DRADEREX_NmrMain.NmeCount = SeparateNmes.Length
        DRADEREX_NmrMain.LASTNME = SeparateNmes(SeparateNmes.Length - 1)
    End Sub

End Class
