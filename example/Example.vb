''' <summary>
''' Does a host's part: creates the splash by its ProgId, fills it through ISplashLicClient150 and
''' shows it on a Form sized to it.
''' </summary>
Module Example
	Sub Main()
		Dim Splash As ISplashLicClient150 = CreateObject("DorsaVia.SplashLicClient.150")
		Splash.CdProduct("GEO", 3, "ENG")
		Splash.Font("Arial", 1, 8)
		Splash.LabelVersion = "Version 15.0"
		Splash.ValueVersion = "15.0"
		Splash.LabelCopyrights = "Copyright © 2026 DorsaVia"
		Splash.LabelRights = "All rights reserved"
		Splash.LabelLicenseTo = "Licensed to"
		Splash.Label1Client = "SAMPLE CUSTOMER LTD"
		Splash.Label2Client = "Purchasing department"
		Splash.Label3Client = "12 Sample Street"
		Splash.Label4Client = "99999 Sampletown"
		Splash.LabelInstallBy = "Installed by"
		Splash.Label1Distrib = "Sample Reseller"
		Splash.Label2Distrib = "3 Reseller Road"
		Splash.Label3Distrib = "Resellerville"
		Splash.Label4Distrib = "sales@reseller.example"
		Splash.LabelDateVal = "Valid"
		Splash.ValueDateVal = "From 01/01/2026 to 31/12/2027"
		Splash.LabelNumLicence = "Licence number"
		Splash.ValueNumLicence = "DV150-000123"
		Dim Host As New Form
		Host.ClientSize = CType(Splash, Control).Size
		Host.Controls.Add(Splash)
		Application.Run(Host)
	End Sub
End Module
