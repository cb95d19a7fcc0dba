''' <summary>
''' Drives the splash as a host gets it, created by its ProgId, and reads what it shows through the
''' designer's controls found by name.
''' </summary>
Public Class SplashLicClient150Tests

	''' <summary>
	''' xUnit builds a new instance of this class for each test, so every Fact starts with a fresh
	''' splash.
	''' </summary>
	Private ReadOnly Splash As ISplashLicClient150 = CreateObject("DorsaVia.SplashLicClient.150")

	Private Function Find(ByVal Name As String) As Control
		' Passing True searches nested controls too, so labels inside Panel2 are found; the (0)
		' throws if no control has that name.
		Return CType(Splash, Control).Controls.Find(Name, True)(0)
	End Function

	<Fact>
	Public Sub CdProductPutsEachProductsLogoBehindTheSplashInEveryLanguage()
		' Ordered by product code, so Logos(Code - 1) names that code's picture box: code 3 gives
		' index 2, Img_GEO_ALL.
		Dim Logos() As String = {"img_OBDELIX_ALL", "Img_ABE_ALL", "Img_GEO_ALL", "Img_INN_ALL", "Img_DIA_ALL", "Img_AX2_ALL", "Img_BRY_ALL", "Img_AX6_ALL"}
		For Code As Integer = 1 To 8
			' "DEU" takes the Else branch of each language test.
			For Each Lang As String In {"FRA", "ENG", "DEU"}
				Assert.True(Splash.CdProduct("X", Code, Lang))
				' Assert.Same checks that the background is the picture box's own Image object.
				Assert.Same(CType(Find(Logos(Code - 1)), PictureBox).Image, CType(Splash, Control).BackgroundImage)
			Next
		Next
	End Sub

	<Fact>
	Public Sub CdProductOutsideOneToEightLeavesTheBackgroundAndReturnsTrue()
		' Code 5 sets a known background first; codes 0 and 9 match no branch, so it must stay.
		Splash.CdProduct("X", 5, "FRA")
		For Each Code As Integer In {0, 9}
			Assert.True(Splash.CdProduct("X", Code, "FRA"))
			Assert.Same(CType(Find("Img_DIA_ALL"), PictureBox).Image, CType(Splash, Control).BackgroundImage)
		Next
	End Sub

	<Fact>
	Public Sub EachTextGoesOnItsLabelAndShowsItButTheVersionValueStaysHidden()
		Dim Labels(,) As String = {{"LabelVersion", "lblVersion"}, {"LabelCopyrights", "lblCopyright"}, {"LabelRights", "lblRights"}, _
			{"LabelLicenseTo", "lblLicenseTo"}, {"Label1Client", "lbl1Client"}, {"Label2Client", "lbl2Client"}, {"Label3Client", "lbl3Client"}, _
			{"Label4Client", "lbl4Client"}, {"LabelInstallBy", "lblInstallBy"}, {"Label1Distrib", "lbl1Distrib"}, {"Label2Distrib", "lbl2Distrib"}, _
			{"Label3Distrib", "lbl3Distrib"}, {"Label4Distrib", "lbl4Distrib"}, {"LabelDateVal", "lblDateVal"}, {"ValueDateVal", "vlDateVal"}, _
			{"LabelNumLicence", "lblNumLicence"}, {"ValueNumLicence", "vlNumLicence"}}
		' An empty string still counts as set, so the label shows as a blank line.
		Splash.Label4Client = ""
		Assert.Equal("", Find("lbl4Client").Text)
		Assert.True(Find("lbl4Client").Visible)
		For i As Integer = 0 To Labels.GetUpperBound(0)
			' Each property gets distinct text, so two setters wired to the same label would fail.
			CallByName(Splash, Labels(i, 0), CallType.Let, "Text " & i)
			Assert.Equal("Text " & i, Find(Labels(i, 1)).Text)
			Assert.True(Find(Labels(i, 1)).Visible, Labels(i, 1))
		Next
		Splash.ValueVersion = "15.0"
		Assert.Equal("15.0", Find("vlVersion").Text)
		Assert.False(Find("vlVersion").Visible)
	End Sub

	<Fact>
	Public Sub FontPutsFaceSizeAndCharsetOnEveryLabelAndKeepsItsStyle()
		Dim Result As System.Drawing.Font = Splash.Font("Courier New", 161, 10)
		Assert.Equal(10.0!, Result.SizeInPoints)
		For i As Integer = 1 To 4
			For Each Name As String In {"lbl" & i & "Client", "lbl" & i & "Distrib"}
				Assert.Equal(10.0!, Find(Name).Font.SizeInPoints)
				Assert.Equal(161, CInt(Find(Name).Font.GdiCharSet))
			Next
		Next
		' Font keeps each label's own style, so a bold label stays bold.
		Assert.True(Find("lblVersion").Font.Bold)
	End Sub

End Class
