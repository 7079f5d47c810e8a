Imports Common
Imports Xunit

Public Class HojinInfoTest

    <Fact>
    Public Sub LooksUpNameAddressAndRepresentative()
        Dim server As New HojinInfoSparql.Server(18089)
        Try
            Dim info As New HojinInfoModel
            Assert.Equal(HojinInfo.GET_INFO_RESULT.OK, HojinInfo.GetHonjinInfo("1234567890123", info))
            Assert.Equal("化学工業株式会社", info.HojinName)
            Assert.Equal("東京都千代田区霞が関１丁目３－１", info.Address)
            Assert.Equal("代表取締役", info.Yakusyoku)
            Assert.Equal("山田太郎", info.DaiShimei)

            Dim unknown As New HojinInfoModel
            Assert.Equal(HojinInfo.GET_INFO_RESULT.NO_HOJIN_DATA, HojinInfo.GetHonjinInfo("9999999999999", unknown))
            Assert.Null(unknown.HojinName)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub NoNetworkWhenNotConnected()
        Dim info As New HojinInfoModel
        Assert.Equal(HojinInfo.GET_INFO_RESULT.NO_NETWORK, HojinInfo.GetHonjinInfo("1234567890123", info, False))
        Assert.Null(info.HojinName)
    End Sub

End Class
