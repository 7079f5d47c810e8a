' Fills the header labels from OfferHeaderModule with the processing year-month, the Moshidesha
' text and the Tantosha text. Long values are cut and marked with "...".
Option Explicit On

Imports System

Public Class OfferHeaderLargeControl
    ''' <summary>
    ''' 会社コードの長さ
    ''' </summary>
    Private Const KAICODE_LENGTH As Integer = 5

    ''' <summary>
    ''' 法人名の長さ
    ''' </summary>
    Private Const HOJIN_NAME_LENGTH As Integer = 23

    ''' <summary>
    ''' 担当者コードの長さ
    ''' </summary>
    Private Const TANTO_CODE_LENGTH As Integer = 4

    ''' <summary>
    ''' 担当者名の長さ
    ''' </summary>
    Private Const TANTO_NAME_LENGTH As Integer = 18

    Public Sub GamenNameDisp()

        Me.Lbl_syoriYMDisp.Text = OfferHeaderModule.Nengetsu

        ' The limit is the company code length plus the corporate name length, 5 + 23 = 28. A
        ' 30-character value shows its first 28 characters followed by "...".
        If OfferHeaderModule.Moshidesha.Length > KAICODE_LENGTH + HOJIN_NAME_LENGTH Then
            Me.Lbl_OfferDisp.Text = OfferHeaderModule.Moshidesha.Substring(0, KAICODE_LENGTH + HOJIN_NAME_LENGTH) + "..."
        Else
            Me.Lbl_OfferDisp.Text = OfferHeaderModule.Moshidesha
        End If

        ' The same truncation is applied with the person-in-charge code and name lengths, 4 + 18 =
        ' 22.
        If OfferHeaderModule.Tantosha.Length > TANTO_CODE_LENGTH + TANTO_NAME_LENGTH Then
            Me.Lbl_TantoDisp.Text = OfferHeaderModule.Tantosha.Substring(0, TANTO_CODE_LENGTH + TANTO_NAME_LENGTH) + "..."
        Else
            Me.Lbl_TantoDisp.Text = OfferHeaderModule.Tantosha
        End If
    End Sub
End Class
