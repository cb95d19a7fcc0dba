Public Interface ISplashLicClient150
    ''' <summary>
    ''' Typed Object, so callers must cast the result themselves.
    ''' </summary>
    Function Font(ByVal FontName As String, _
                  ByVal FontCharset As Integer, _
                  ByVal FontSize As Integer) As Object
    Function CdProduct(ByVal vszCdProd As String, _
                       ByVal vnCdProd As Integer, _
                       ByVal vszCdLang As String) As Boolean
    WriteOnly Property ValueVersion() As String
    WriteOnly Property LabelVersion() As String

    WriteOnly Property LabelCopyrights() As String
    WriteOnly Property LabelRights() As String

    WriteOnly Property LabelLicenseTo() As String
    ''' <summary>
    ''' Four numbered client lines, matched by four distributor lines below.
    ''' </summary>
    WriteOnly Property Label1Client() As String
    WriteOnly Property Label2Client() As String
    WriteOnly Property Label3Client() As String
    WriteOnly Property Label4Client() As String

    WriteOnly Property LabelInstallBy() As String
    WriteOnly Property Label1Distrib() As String
    WriteOnly Property Label2Distrib() As String
    WriteOnly Property Label3Distrib() As String
    WriteOnly Property Label4Distrib() As String

    WriteOnly Property LabelDateVal() As String
    WriteOnly Property ValueDateVal() As String

    WriteOnly Property LabelNumLicence() As String
    WriteOnly Property ValueNumLicence() As String

End Interface
