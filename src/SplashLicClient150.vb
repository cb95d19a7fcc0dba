' A splash window exposed to COM through the ISplashLicClient150 interface, which the host fills
' in piece by piece. Each write-only property copies one string into one label and sets that
' label's visibility. Font restyles the labels that sit directly inside Panel2. CdProduct chooses
' the form background from a product number and repaints at once. The only state beyond the
' controls themselves is the last product number, and every member relies on the controls that the
' constructor builds.
Imports System.Runtime.InteropServices

<Guid("BEFB3398-D4C0-4ab1-B246-834FDED61DFC"), _
ProgId("DorsaVia.SplashLicClient.150"), _
ClassInterface(ClassInterfaceType.None)> Partial Public Class SplashLicClient150
   Implements ISplashLicClient150

   ''' <summary>
   ''' Holds the product number from the last CdProduct call; in this class it is set and tested
   ''' only inside CdProduct.
   ''' </summary>
   Private gnCdProduct As Integer
   ''' <summary>
   ''' Shadows hides the form's inherited Font property behind this method, so the form's own Font
   ''' is never changed here. Only direct children of Panel2 are visited, so a label nested inside
   ''' another container keeps its old font. FontSize is in points (9 gives 9-point text), and
   ''' FontCharset is narrowed to the byte GDI charset argument of the Font constructor.
   ''' </summary>
   Public Shadows Function Font(ByVal FontName As String, ByVal FontCharset As Integer, ByVal FontSize As Integer) As Object Implements ISplashLicClient150.Font
	   Dim Ctl As System.Windows.Forms.Control
	   ' Each label gets the new face, size and charset but keeps its own style.
	   For Each Ctl In Me.Panel2.Controls
		   If TypeOf Ctl Is System.Windows.Forms.Label Then
			   ' Reusing Ctl.Font.Style keeps a bold or italic label bold or italic; only the
			   ' face, size and charset change.
			   Ctl.Font = New System.Drawing.Font(FontName, FontSize, Ctl.Font.Style, System.Drawing.GraphicsUnit.Point, FontCharset)
		   End If
	   Next
	   ' The returned font uses the same face, size and charset but is always Regular. It is built
	   ' separately and assigned to no control.
	   Font = New System.Drawing.Font(FontName, FontSize, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, FontCharset)
   End Function

   ''' <summary>
   ''' Numbers 1 to 8 each map to one image-holder control; for example, vnCdProd = 3 sets
   ''' Img_GEO_ALL.Image as the background. In every group, all three language branches ("FRA",
   ''' "ENG", anything else) assign the same image, so vszCdLang does not change the result. Any
   ''' other number leaves the current background as it was. The function returns True in every
   ''' case.
   ''' </summary>
   Public Function CdProduct(ByVal vszCdProd As String, ByVal vnCdProd As Integer, ByVal vszCdLang As String) As Boolean Implements ISplashLicClient150.CdProduct
	   Dim blRet As Boolean
	   gnCdProduct = vnCdProd
	   If gnCdProduct = 1 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.img_OBDELIX_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.img_OBDELIX_ALL.Image
		   Else
			   Me.BackgroundImage = Me.img_OBDELIX_ALL.Image
		   End If
	   ElseIf gnCdProduct = 2 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_ABE_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_ABE_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_ABE_ALL.Image
		   End If
	   ElseIf gnCdProduct = 3 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_GEO_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_GEO_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_GEO_ALL.Image
		   End If
	   ElseIf gnCdProduct = 4 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_INN_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_INN_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_INN_ALL.Image
		   End If
	   ElseIf gnCdProduct = 5 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_DIA_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_DIA_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_DIA_ALL.Image
		   End If
	   ElseIf gnCdProduct = 6 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_AX2_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_AX2_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_AX2_ALL.Image
		   End If
	   ElseIf gnCdProduct = 7 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_BRY_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_BRY_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_BRY_ALL.Image
		   End If
	   ElseIf gnCdProduct = 8 Then
		   If vszCdLang = "FRA" Then
			   Me.BackgroundImage = Me.Img_AX6_ALL.Image
		   ElseIf vszCdLang = "ENG" Then
			   Me.BackgroundImage = Me.Img_AX6_ALL.Image
		   Else
			   Me.BackgroundImage = Me.Img_AX6_ALL.Image
		   End If
	   End If
	   blRet = True
	   ' Invalidate marks the whole form for repainting, and Update then runs that paint
	   ' immediately instead of waiting for the message loop. This lets the new background appear
	   ' even while the caller is still busy.
	   Me.Invalidate()
	   Me.Update()
	   CdProduct = blRet
   End Function

	''' <summary>
	''' Stores the version text but sets the label hidden. A later call cannot make it visible,
	''' because every call hides it again.
	''' </summary>
	Public WriteOnly Property ValueVersion() As String Implements ISplashLicClient150.ValueVersion
		Set(ByVal Value As String)
			vlVersion.Text = Value
			vlVersion.Visible = False
			Return
		End Set
	End Property

	''' <summary>
	''' Like each setter below, this writes the text and makes its label visible. Since the
	''' properties are write-only, a caller cannot read a value back, and a label stays hidden until
	''' its property is first set.
	''' </summary>
	Public WriteOnly Property LabelVersion() As String Implements ISplashLicClient150.LabelVersion
		Set(ByVal Value As String)
			lblVersion.Text = Value
			lblVersion.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property LabelCopyrights() As String Implements ISplashLicClient150.LabelCopyrights
		Set(ByVal Value As String)
			lblCopyright.Text = Value
			lblCopyright.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property LabelRights() As String Implements ISplashLicClient150.LabelRights
		Set(ByVal Value As String)
			lblRights.Text = Value
			lblRights.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property LabelLicenseTo() As String Implements ISplashLicClient150.LabelLicenseTo
		Set(ByVal Value As String)
			lblLicenseTo.Text = Value
			lblLicenseTo.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label1Client() As String Implements ISplashLicClient150.Label1Client
		Set(ByVal Value As String)
			lbl1Client.Text = Value
			lbl1Client.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label2Client() As String Implements ISplashLicClient150.Label2Client
		Set(ByVal Value As String)
			lbl2Client.Text = Value
			lbl2Client.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label3Client() As String Implements ISplashLicClient150.Label3Client
		Set(ByVal Value As String)
			lbl3Client.Text = Value
			lbl3Client.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label4Client() As String Implements ISplashLicClient150.Label4Client
		Set(ByVal Value As String)
			lbl4Client.Text = Value
			lbl4Client.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property LabelInstallBy() As String Implements ISplashLicClient150.LabelInstallBy
		Set(ByVal Value As String)
			lblInstallBy.Text = Value
			lblInstallBy.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label1Distrib() As String Implements ISplashLicClient150.Label1Distrib
		Set(ByVal Value As String)
			lbl1Distrib.Text = Value
			lbl1Distrib.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label2Distrib() As String Implements ISplashLicClient150.Label2Distrib
		Set(ByVal Value As String)
			lbl2Distrib.Text = Value
			lbl2Distrib.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label3Distrib() As String Implements ISplashLicClient150.Label3Distrib
		Set(ByVal Value As String)
			lbl3Distrib.Text = Value
			lbl3Distrib.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property Label4Distrib() As String Implements ISplashLicClient150.Label4Distrib
		Set(ByVal Value As String)
			lbl4Distrib.Text = Value
			lbl4Distrib.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property LabelDateVal() As String Implements ISplashLicClient150.LabelDateVal
		Set(ByVal Value As String)
			lblDateVal.Text = Value
			lblDateVal.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property ValueDateVal() As String Implements ISplashLicClient150.ValueDateVal
		Set(ByVal Value As String)
			vlDateVal.Text = Value
			vlDateVal.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property LabelNumLicence() As String Implements ISplashLicClient150.LabelNumLicence
		Set(ByVal Value As String)
			lblNumLicence.Text = Value
			lblNumLicence.Visible = True
			Return
		End Set
	End Property

	Public WriteOnly Property ValueNumLicence() As String Implements ISplashLicClient150.ValueNumLicence
		Set(ByVal Value As String)
			vlNumLicence.Text = Value
			vlNumLicence.Visible = True
			Return
		End Set
	End Property

	''' <summary>
	''' InitializeComponent creates Panel2, the labels and the image holders that every other member
	''' uses, so it must run before any property or method is called.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Component Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	''' <summary>
	''' Handles Panel2's Paint event without drawing anything, so Panel2 shows only its default
	''' painting.
	''' </summary>
	Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

	End Sub

End Class
