''' <summary>
''' Copies Nengetsu, Moshidesha and Tantosha into three header labels, cutting the last two to a
''' fixed length with a trailing ellipsis when they are longer.
''' </summary>
Public Class OfferHeaderMiddleControl

    Private Const KAICODE_LENGTH As Integer = 5


    Private Const HOJIN_NAME_LENGTH As Integer = 14


    Private Const TANTO_CODE_LENGTH As Integer = 4


    Private Const TANTO_NAME_LENGTH As Integer = 11

    Public Sub GamenNameDisp()
        Lbl_syoriYMDisp.Text = Nengetsu
        ' The limit is 5 + 14 = 19 characters, so a 25-character Moshidesha shows its first 19
        ' plus "...", while one of exactly 19 shows unchanged.
        If Moshidesha.Length > KAICODE_LENGTH + HOJIN_NAME_LENGTH Then
            Lbl_OfferDisp.Text = Moshidesha.Substring(0, KAICODE_LENGTH + HOJIN_NAME_LENGTH) + "..."
        Else
            Lbl_OfferDisp.Text = Moshidesha
        End If
        ' The same rule applies here with 4 + 11 = 15 characters.
        If Tantosha.Length > TANTO_CODE_LENGTH + TANTO_NAME_LENGTH Then
            Lbl_TantoDisp.Text = Tantosha.Substring(0, TANTO_CODE_LENGTH + TANTO_NAME_LENGTH) + "..."
        Else
            Lbl_TantoDisp.Text = Tantosha
        End If
    End Sub
End Class
