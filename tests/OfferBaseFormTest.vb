Imports Common
Imports Xunit

Public Class OfferBaseFormTest

    Private Class OfferScreen
        Inherits OfferBaseMiddleForm
    End Class

    <Fact>
    Public Sub OfferBaseMiddleFormLoadsWithHeaderAndStaysOpen()
        OfferHeaderModule.SetNengetsu("2024", "4")
        OfferHeaderModule.SetTantosha("0001", "山田")
        OfferHeaderModule.setGamen(Constants.DISP_ID_003)
        Using form As New OfferScreen
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.Equal("2024年4月度", CommonControlsTest.Find(form, "Lbl_syoriYMDisp").Text)
            Assert.Equal("0001山田", CommonControlsTest.Find(form, "Lbl_TantoDisp").Text)
            Assert.Equal(Constants.OFFER_GAMEN(Constants.DISP_ID_003), CommonControlsTest.Find(form, "Lbl_Window1").Text)
            form.Close()
        End Using
    End Sub

End Class
