Imports System.IO
Imports Common

''' <summary>
''' A calling program's part: configures logging, sets the header values and opens the first screen.
''' </summary>
Module Program

    Sub Main()
        log4net.Config.XmlConfigurator.Configure(New FileInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "log4net.config")))
        OfferHeaderModule.SetNengetsu("2024", "10")
        OfferHeaderModule.SetMoshidesha("00123", "化学工業株式会社")
        OfferHeaderModule.SetTantosha("0001", "山田太郎")
        OfferHeaderModule.setGamen(Constants.DISP_ID_003)
        Application.Run(New MG003)
    End Sub

End Module
