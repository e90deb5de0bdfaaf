Partial Class frmBohunQualify
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    ' 참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    ' Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    ' 코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBohunQualify))
        Dim NamedStyle1 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color916636276885115067706", "DataAreaDefault")
        Dim NamedStyle2 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text980636276885115177712", "DataAreaDefault")
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle3 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1218636276885115247716")
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TipAppearance1 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim InputMap1 As FarPoint.Win.Spread.InputMap
        Dim InputMap2 As FarPoint.Win.Spread.InputMap
        Dim InputMap3 As FarPoint.Win.Spread.InputMap
        Dim InputMap4 As FarPoint.Win.Spread.InputMap
        Dim InputMap5 As FarPoint.Win.Spread.InputMap
        Dim InputMap6 As FarPoint.Win.Spread.InputMap
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle4 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color916636276885115067706", "DataAreaDefault")
        Dim NamedStyle5 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text980636276885115177712", "DataAreaDefault")
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle6 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1218636276885115247716")
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TipAppearance2 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim InputMap7 As FarPoint.Win.Spread.InputMap
        Dim InputMap8 As FarPoint.Win.Spread.InputMap
        Dim InputMap9 As FarPoint.Win.Spread.InputMap
        Dim InputMap10 As FarPoint.Win.Spread.InputMap
        Dim InputMap11 As FarPoint.Win.Spread.InputMap
        Dim InputMap12 As FarPoint.Win.Spread.InputMap
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle7 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color916636276885115067706", "DataAreaDefault")
        Dim NamedStyle8 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text980636276885115177712", "DataAreaDefault")
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle9 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1218636276885115247716")
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TipAppearance3 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim InputMap13 As FarPoint.Win.Spread.InputMap
        Dim InputMap14 As FarPoint.Win.Spread.InputMap
        Dim InputMap15 As FarPoint.Win.Spread.InputMap
        Dim InputMap16 As FarPoint.Win.Spread.InputMap
        Dim InputMap17 As FarPoint.Win.Spread.InputMap
        Dim InputMap18 As FarPoint.Win.Spread.InputMap
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle10 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Color916636276885115067706", "DataAreaDefault")
        Dim NamedStyle11 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Text980636276885115177712", "DataAreaDefault")
        Dim TextCellType15 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim NamedStyle12 As FarPoint.Win.Spread.NamedStyle = New FarPoint.Win.Spread.NamedStyle("Static1218636276885115247716")
        Dim TextCellType16 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TipAppearance4 As FarPoint.Win.Spread.TipAppearance = New FarPoint.Win.Spread.TipAppearance()
        Dim InputMap19 As FarPoint.Win.Spread.InputMap
        Dim InputMap20 As FarPoint.Win.Spread.InputMap
        Dim InputMap21 As FarPoint.Win.Spread.InputMap
        Dim InputMap22 As FarPoint.Win.Spread.InputMap
        Dim InputMap23 As FarPoint.Win.Spread.InputMap
        Dim InputMap24 As FarPoint.Win.Spread.InputMap
        Dim TextCellType17 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType18 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlSprQulify = New DevComponents.DotNetBar.PanelEx()
        Me.sprQulify = New FarPoint.Win.Spread.FpSpread()
        Me.sprQulify_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.txtGdGamMyunR = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.txtGdBohunNum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.txtCjGamMyunR = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.txtCjBohunNum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.sprDeungWe = New FarPoint.Win.Spread.FpSpread()
        Me.sprDeungWe_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblwoundETCmsg = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.sprSinGum = New FarPoint.Win.Spread.FpSpread()
        Me.sprSinGum_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.pnlSangilchu = New DevComponents.DotNetBar.PanelEx()
        Me.sprSangicheo = New FarPoint.Win.Spread.FpSpread()
        Me.sprSangicheo_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx26 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.txtKCD = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.txtKCDcode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSugwonRegPro = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonHP = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonJuso = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonJgs = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonRegDate = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonJin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonJumin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonGwange = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonJiChung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.txtSugwonName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblFamilyYNResult = New System.Windows.Forms.Label()
        Me.txtMeritRegDate = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.txtMeritJumin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.txtMeritName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdINaeyok = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdINsayu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIDgubun = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIBohun = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIJumin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIGwange = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIYname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtRdIGubun = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnConfirm = New DevComponents.DotNetBar.ButtonX()
        InputMap1 = New FarPoint.Win.Spread.InputMap()
        InputMap2 = New FarPoint.Win.Spread.InputMap()
        InputMap3 = New FarPoint.Win.Spread.InputMap()
        InputMap4 = New FarPoint.Win.Spread.InputMap()
        InputMap5 = New FarPoint.Win.Spread.InputMap()
        InputMap6 = New FarPoint.Win.Spread.InputMap()
        InputMap7 = New FarPoint.Win.Spread.InputMap()
        InputMap8 = New FarPoint.Win.Spread.InputMap()
        InputMap9 = New FarPoint.Win.Spread.InputMap()
        InputMap10 = New FarPoint.Win.Spread.InputMap()
        InputMap11 = New FarPoint.Win.Spread.InputMap()
        InputMap12 = New FarPoint.Win.Spread.InputMap()
        InputMap13 = New FarPoint.Win.Spread.InputMap()
        InputMap14 = New FarPoint.Win.Spread.InputMap()
        InputMap15 = New FarPoint.Win.Spread.InputMap()
        InputMap16 = New FarPoint.Win.Spread.InputMap()
        InputMap17 = New FarPoint.Win.Spread.InputMap()
        InputMap18 = New FarPoint.Win.Spread.InputMap()
        InputMap19 = New FarPoint.Win.Spread.InputMap()
        InputMap20 = New FarPoint.Win.Spread.InputMap()
        InputMap21 = New FarPoint.Win.Spread.InputMap()
        InputMap22 = New FarPoint.Win.Spread.InputMap()
        InputMap23 = New FarPoint.Win.Spread.InputMap()
        InputMap24 = New FarPoint.Win.Spread.InputMap()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSprQulify.SuspendLayout()
        CType(Me.sprQulify, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprQulify_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.PanelEx18.SuspendLayout()
        Me.PanelEx29.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx17.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx11.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        CType(Me.sprDeungWe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprDeungWe_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx27.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx9.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        CType(Me.sprSinGum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSinGum_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx6.SuspendLayout()
        Me.pnlSangilchu.SuspendLayout()
        CType(Me.sprSangicheo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSangicheo_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx25.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx26.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.PanelEx10)
        Me.PanelEx1.Controls.Add(Me.pnlSprQulify)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1063, 113)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'PanelEx10
        '
        Me.PanelEx10.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx10.Controls.Add(Me.PictureBox2)
        Me.PanelEx10.Controls.Add(Me.Label1)
        Me.PanelEx10.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx10.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx10.Name = "PanelEx10"
        Me.PanelEx10.Size = New System.Drawing.Size(1063, 24)
        Me.PanelEx10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx10.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx10.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx10.Style.GradientAngle = 90
        Me.PanelEx10.TabIndex = 100
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 98
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "보훈자격목록"
        '
        'pnlSprQulify
        '
        Me.pnlSprQulify.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlSprQulify.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlSprQulify.Controls.Add(Me.sprQulify)
        Me.pnlSprQulify.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlSprQulify.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSprQulify.Location = New System.Drawing.Point(0, 24)
        Me.pnlSprQulify.Name = "pnlSprQulify"
        Me.pnlSprQulify.Size = New System.Drawing.Size(1063, 89)
        Me.pnlSprQulify.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlSprQulify.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlSprQulify.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlSprQulify.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlSprQulify.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlSprQulify.Style.GradientAngle = 90
        Me.pnlSprQulify.TabIndex = 4
        '
        'sprQulify
        '
        Me.sprQulify.AccessibleDescription = "sprYk, Sheet1"
        Me.sprQulify.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprQulify.EditModeReplace = True
        Me.sprQulify.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprQulify.Location = New System.Drawing.Point(0, 0)
        Me.sprQulify.Name = "sprQulify"
        NamedStyle1.BackColor = System.Drawing.Color.Empty
        NamedStyle1.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle1.ForeColor = System.Drawing.Color.Empty
        NamedStyle1.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle1.Parent = "DataAreaDefault"
        NamedStyle1.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle2.BackColor = System.Drawing.Color.Empty
        TextCellType1.MaxLength = 32000
        NamedStyle2.CellType = TextCellType1
        NamedStyle2.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle2.ForeColor = System.Drawing.Color.Empty
        NamedStyle2.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle2.Parent = "DataAreaDefault"
        NamedStyle2.Renderer = TextCellType1
        NamedStyle2.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle3.BackColor = System.Drawing.Color.Empty
        TextCellType2.Static = True
        NamedStyle3.CellType = TextCellType2
        NamedStyle3.ForeColor = System.Drawing.Color.Empty
        NamedStyle3.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle3.Renderer = TextCellType2
        NamedStyle3.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle1, NamedStyle2, NamedStyle3})
        Me.sprQulify.RetainSelectionBlock = False
        Me.sprQulify.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprQulify_Sheet1})
        Me.sprQulify.Size = New System.Drawing.Size(1063, 89)
        Me.sprQulify.TabIndex = 0
        Me.sprQulify.TabStripRatio = 0.6R
        TipAppearance1.BackColor = System.Drawing.SystemColors.Info
        TipAppearance1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprQulify.TextTipAppearance = TipAppearance1
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprQulify.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprQulify.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap2)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprQulify.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap3)
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprQulify.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap4)
        InputMap5.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap5.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprQulify.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap5)
        InputMap6.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprQulify.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap6)
        '
        'sprQulify_Sheet1
        '
        Me.sprQulify_Sheet1.Reset()
        Me.sprQulify_Sheet1.SheetName = "Sheet1"
        Me.sprQulify_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprQulify_Sheet1.ColumnCount = 9
        Me.sprQulify_Sheet1.RowCount = 0
        Me.sprQulify_Sheet1.RowHeader.ColumnCount = 0
        Me.sprQulify_Sheet1.ActiveColumnIndex = -1
        Me.sprQulify_Sheet1.ActiveRowIndex = -1
        Me.sprQulify_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprQulify_Sheet1.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprQulify_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "순번"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "보훈번호"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "주민번호"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "감면대상"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "대상구분"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "세부등급"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "감면율"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "감면세부내역"
        Me.sprQulify_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "감면불가사유"
        Me.sprQulify_Sheet1.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprQulify_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprQulify_Sheet1.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprQulify_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(0).Label = "순번"
        Me.sprQulify_Sheet1.Columns.Get(0).Tag = "순번"
        Me.sprQulify_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(0).Width = 46.0!
        TextCellType3.ReadOnly = True
        Me.sprQulify_Sheet1.Columns.Get(1).CellType = TextCellType3
        Me.sprQulify_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprQulify_Sheet1.Columns.Get(1).Label = "보훈번호"
        Me.sprQulify_Sheet1.Columns.Get(1).Tag = "보훈번호"
        Me.sprQulify_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(1).Width = 133.0!
        Me.sprQulify_Sheet1.Columns.Get(2).CellType = TextCellType4
        Me.sprQulify_Sheet1.Columns.Get(2).Label = "주민번호"
        Me.sprQulify_Sheet1.Columns.Get(2).Visible = False
        Me.sprQulify_Sheet1.Columns.Get(2).Width = 308.0!
        Me.sprQulify_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprQulify_Sheet1.Columns.Get(3).Label = "감면대상"
        Me.sprQulify_Sheet1.Columns.Get(3).Tag = "감면대상"
        Me.sprQulify_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(3).Width = 100.0!
        TextCellType5.Static = True
        Me.sprQulify_Sheet1.Columns.Get(4).CellType = TextCellType5
        Me.sprQulify_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprQulify_Sheet1.Columns.Get(4).Label = "대상구분"
        Me.sprQulify_Sheet1.Columns.Get(4).Tag = "대상구분"
        Me.sprQulify_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprQulify_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprQulify_Sheet1.Columns.Get(5).Label = "세부등급"
        Me.sprQulify_Sheet1.Columns.Get(5).Tag = "세부등급"
        Me.sprQulify_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(5).Width = 111.0!
        TextCellType6.Static = True
        Me.sprQulify_Sheet1.Columns.Get(6).CellType = TextCellType6
        Me.sprQulify_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(6).Label = "감면율"
        Me.sprQulify_Sheet1.Columns.Get(6).Tag = "감면율"
        Me.sprQulify_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(6).Width = 48.0!
        Me.sprQulify_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprQulify_Sheet1.Columns.Get(7).Label = "감면세부내역"
        Me.sprQulify_Sheet1.Columns.Get(7).Tag = "감면세부내역"
        Me.sprQulify_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(7).Width = 336.0!
        Me.sprQulify_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprQulify_Sheet1.Columns.Get(8).Label = "감면불가사유"
        Me.sprQulify_Sheet1.Columns.Get(8).Tag = "감면불가사유"
        Me.sprQulify_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprQulify_Sheet1.Columns.Get(8).Width = 200.0!
        Me.sprQulify_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.DefaultStyle.Locked = False
        Me.sprQulify_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprQulify_Sheet1.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprQulify_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprQulify_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.RowHeader.Visible = False
        Me.sprQulify_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprQulify_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprQulify_Sheet1.SheetCornerStyle.Locked = False
        Me.sprQulify_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprQulify_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprQulify_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprQulify_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.PanelEx14)
        Me.PanelEx2.Controls.Add(Me.PanelEx11)
        Me.PanelEx2.Controls.Add(Me.PanelEx9)
        Me.PanelEx2.Controls.Add(Me.PanelEx6)
        Me.PanelEx2.Controls.Add(Me.PanelEx7)
        Me.PanelEx2.Controls.Add(Me.PanelEx4)
        Me.PanelEx2.Controls.Add(Me.PanelEx1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1063, 824)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 7
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.PanelEx16)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(0, 750)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(1063, 74)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 41
        '
        'PanelEx16
        '
        Me.PanelEx16.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx16.Controls.Add(Me.PanelEx18)
        Me.PanelEx16.Controls.Add(Me.PanelEx17)
        Me.PanelEx16.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx16.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx16.Name = "PanelEx16"
        Me.PanelEx16.Size = New System.Drawing.Size(1063, 74)
        Me.PanelEx16.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx16.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx16.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx16.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx16.Style.GradientAngle = 90
        Me.PanelEx16.TabIndex = 118
        '
        'PanelEx18
        '
        Me.PanelEx18.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx18.Controls.Add(Me.PanelEx29)
        Me.PanelEx18.Controls.Add(Me.PanelEx23)
        Me.PanelEx18.Controls.Add(Me.txtGdGamMyunR)
        Me.PanelEx18.Controls.Add(Me.LabelX28)
        Me.PanelEx18.Controls.Add(Me.txtGdBohunNum)
        Me.PanelEx18.Controls.Add(Me.LabelX29)
        Me.PanelEx18.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx18.Location = New System.Drawing.Point(533, 0)
        Me.PanelEx18.Name = "PanelEx18"
        Me.PanelEx18.Size = New System.Drawing.Size(530, 74)
        Me.PanelEx18.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx18.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx18.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx18.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx18.Style.GradientAngle = 90
        Me.PanelEx18.TabIndex = 605
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx29.Controls.Add(Me.Label12)
        Me.PanelEx29.Controls.Add(Me.PictureBox10)
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx29.Location = New System.Drawing.Point(10, 0)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(520, 24)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx29.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 171
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(32, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 122
        Me.Label12.Text = "제대정보"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(16, 6)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox10.TabIndex = 123
        Me.PictureBox10.TabStop = False
        '
        'PanelEx23
        '
        Me.PanelEx23.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx23.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx23.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx23.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx23.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx23.Name = "PanelEx23"
        Me.PanelEx23.Size = New System.Drawing.Size(10, 74)
        Me.PanelEx23.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx23.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx23.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx23.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx23.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx23.Style.GradientAngle = 90
        Me.PanelEx23.TabIndex = 167
        '
        'txtGdGamMyunR
        '
        Me.txtGdGamMyunR.Border.Class = "TextBoxBorder"
        Me.txtGdGamMyunR.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGdGamMyunR.Location = New System.Drawing.Point(405, 37)
        Me.txtGdGamMyunR.Name = "txtGdGamMyunR"
        Me.txtGdGamMyunR.PreventEnterBeep = True
        Me.txtGdGamMyunR.ReadOnly = True
        Me.txtGdGamMyunR.Size = New System.Drawing.Size(55, 21)
        Me.txtGdGamMyunR.TabIndex = 607
        '
        'LabelX28
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(320, 37)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(71, 23)
        Me.LabelX28.TabIndex = 133
        Me.LabelX28.Text = "감면율 :"
        Me.LabelX28.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtGdBohunNum
        '
        Me.txtGdBohunNum.Border.Class = "TextBoxBorder"
        Me.txtGdBohunNum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGdBohunNum.Location = New System.Drawing.Point(166, 37)
        Me.txtGdBohunNum.Name = "txtGdBohunNum"
        Me.txtGdBohunNum.PreventEnterBeep = True
        Me.txtGdBohunNum.ReadOnly = True
        Me.txtGdBohunNum.Size = New System.Drawing.Size(145, 21)
        Me.txtGdBohunNum.TabIndex = 606
        '
        'LabelX29
        '
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Location = New System.Drawing.Point(77, 37)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(75, 23)
        Me.LabelX29.TabIndex = 131
        Me.LabelX29.Text = "보훈번호 :"
        Me.LabelX29.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.PanelEx28)
        Me.PanelEx17.Controls.Add(Me.txtCjGamMyunR)
        Me.PanelEx17.Controls.Add(Me.LabelX26)
        Me.PanelEx17.Controls.Add(Me.txtCjBohunNum)
        Me.PanelEx17.Controls.Add(Me.LabelX27)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx17.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Size = New System.Drawing.Size(533, 74)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 602
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx28.Controls.Add(Me.Label10)
        Me.PanelEx28.Controls.Add(Me.PictureBox9)
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx28.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(533, 24)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx28.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 127
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(28, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 116
        Me.Label10.Text = "참전정보"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 117
        Me.PictureBox9.TabStop = False
        '
        'txtCjGamMyunR
        '
        Me.txtCjGamMyunR.Border.Class = "TextBoxBorder"
        Me.txtCjGamMyunR.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCjGamMyunR.Location = New System.Drawing.Point(373, 37)
        Me.txtCjGamMyunR.Name = "txtCjGamMyunR"
        Me.txtCjGamMyunR.PreventEnterBeep = True
        Me.txtCjGamMyunR.ReadOnly = True
        Me.txtCjGamMyunR.Size = New System.Drawing.Size(55, 21)
        Me.txtCjGamMyunR.TabIndex = 604
        '
        'LabelX26
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(288, 37)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(71, 23)
        Me.LabelX26.TabIndex = 129
        Me.LabelX26.Text = "감면율 :"
        Me.LabelX26.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtCjBohunNum
        '
        Me.txtCjBohunNum.Border.Class = "TextBoxBorder"
        Me.txtCjBohunNum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtCjBohunNum.Location = New System.Drawing.Point(134, 37)
        Me.txtCjBohunNum.Name = "txtCjBohunNum"
        Me.txtCjBohunNum.PreventEnterBeep = True
        Me.txtCjBohunNum.ReadOnly = True
        Me.txtCjBohunNum.Size = New System.Drawing.Size(145, 21)
        Me.txtCjBohunNum.TabIndex = 603
        '
        'LabelX27
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(45, 37)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(75, 23)
        Me.LabelX27.TabIndex = 127
        Me.LabelX27.Text = "보훈번호 :"
        Me.LabelX27.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Controls.Add(Me.PanelEx15)
        Me.PanelEx11.Controls.Add(Me.PanelEx27)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx11.Location = New System.Drawing.Point(0, 647)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Size = New System.Drawing.Size(1063, 103)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 37
        '
        'PanelEx15
        '
        Me.PanelEx15.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx15.Controls.Add(Me.sprDeungWe)
        Me.PanelEx15.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx15.Location = New System.Drawing.Point(0, 24)
        Me.PanelEx15.Name = "PanelEx15"
        Me.PanelEx15.Size = New System.Drawing.Size(1063, 79)
        Me.PanelEx15.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx15.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx15.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx15.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx15.Style.GradientAngle = 90
        Me.PanelEx15.TabIndex = 112
        '
        'sprDeungWe
        '
        Me.sprDeungWe.AccessibleDescription = "sprYk, Sheet1"
        Me.sprDeungWe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprDeungWe.EditModeReplace = True
        Me.sprDeungWe.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprDeungWe.Location = New System.Drawing.Point(0, 0)
        Me.sprDeungWe.Name = "sprDeungWe"
        NamedStyle4.BackColor = System.Drawing.Color.Empty
        NamedStyle4.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle4.ForeColor = System.Drawing.Color.Empty
        NamedStyle4.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle4.Parent = "DataAreaDefault"
        NamedStyle4.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle5.BackColor = System.Drawing.Color.Empty
        TextCellType7.MaxLength = 32000
        NamedStyle5.CellType = TextCellType7
        NamedStyle5.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle5.ForeColor = System.Drawing.Color.Empty
        NamedStyle5.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle5.Parent = "DataAreaDefault"
        NamedStyle5.Renderer = TextCellType7
        NamedStyle5.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle6.BackColor = System.Drawing.Color.Empty
        TextCellType8.Static = True
        NamedStyle6.CellType = TextCellType8
        NamedStyle6.ForeColor = System.Drawing.Color.Empty
        NamedStyle6.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle6.Renderer = TextCellType8
        NamedStyle6.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle4, NamedStyle5, NamedStyle6})
        Me.sprDeungWe.RetainSelectionBlock = False
        Me.sprDeungWe.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprDeungWe_Sheet1})
        Me.sprDeungWe.Size = New System.Drawing.Size(1063, 79)
        Me.sprDeungWe.TabIndex = 601
        Me.sprDeungWe.TabStripRatio = 0.6R
        TipAppearance2.BackColor = System.Drawing.SystemColors.Info
        TipAppearance2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprDeungWe.TextTipAppearance = TipAppearance2
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap7.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprDeungWe.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap7)
        InputMap8.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap8.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprDeungWe.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap8)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap9.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprDeungWe.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap9)
        InputMap10.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprDeungWe.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap10)
        InputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprDeungWe.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap11)
        InputMap12.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprDeungWe.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap12)
        '
        'sprDeungWe_Sheet1
        '
        Me.sprDeungWe_Sheet1.Reset()
        Me.sprDeungWe_Sheet1.SheetName = "Sheet1"
        Me.sprDeungWe_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprDeungWe_Sheet1.ColumnCount = 7
        Me.sprDeungWe_Sheet1.RowCount = 0
        Me.sprDeungWe_Sheet1.RowHeader.ColumnCount = 0
        Me.sprDeungWe_Sheet1.ActiveColumnIndex = -1
        Me.sprDeungWe_Sheet1.ActiveRowIndex = -1
        Me.sprDeungWe_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprDeungWe_Sheet1.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprDeungWe_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "지청"
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "군별"
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "인정 상이처명"
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "신검일자"
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "신검과명"
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "처리결과"
        Me.sprDeungWe_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "처리일자"
        Me.sprDeungWe_Sheet1.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprDeungWe_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprDeungWe_Sheet1.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprDeungWe_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(0).Label = "지청"
        Me.sprDeungWe_Sheet1.Columns.Get(0).Tag = "지청"
        Me.sprDeungWe_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(0).Width = 92.0!
        TextCellType9.ReadOnly = True
        Me.sprDeungWe_Sheet1.Columns.Get(1).CellType = TextCellType9
        Me.sprDeungWe_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(1).Label = "군별"
        Me.sprDeungWe_Sheet1.Columns.Get(1).Tag = "군별"
        Me.sprDeungWe_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(1).Width = 173.0!
        Me.sprDeungWe_Sheet1.Columns.Get(2).CellType = TextCellType10
        Me.sprDeungWe_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(2).Label = "인정 상이처명"
        Me.sprDeungWe_Sheet1.Columns.Get(2).Tag = "인정상이처명"
        Me.sprDeungWe_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(2).Width = 329.0!
        Me.sprDeungWe_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(3).Label = "신검일자"
        Me.sprDeungWe_Sheet1.Columns.Get(3).Tag = "신검일자"
        Me.sprDeungWe_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(3).Width = 103.0!
        Me.sprDeungWe_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(4).Label = "신검과명"
        Me.sprDeungWe_Sheet1.Columns.Get(4).Tag = "신검과명"
        Me.sprDeungWe_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(4).Width = 114.0!
        Me.sprDeungWe_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(5).Label = "처리결과"
        Me.sprDeungWe_Sheet1.Columns.Get(5).Tag = "처리결과"
        Me.sprDeungWe_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(5).Width = 114.0!
        Me.sprDeungWe_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(6).Label = "처리일자"
        Me.sprDeungWe_Sheet1.Columns.Get(6).Tag = "처리일자"
        Me.sprDeungWe_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprDeungWe_Sheet1.Columns.Get(6).Width = 98.0!
        Me.sprDeungWe_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.DefaultStyle.Locked = False
        Me.sprDeungWe_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprDeungWe_Sheet1.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprDeungWe_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprDeungWe_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.RowHeader.Visible = False
        Me.sprDeungWe_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprDeungWe_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprDeungWe_Sheet1.SheetCornerStyle.Locked = False
        Me.sprDeungWe_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprDeungWe_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprDeungWe_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprDeungWe_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx27.Controls.Add(Me.Label9)
        Me.PanelEx27.Controls.Add(Me.lblwoundETCmsg)
        Me.PanelEx27.Controls.Add(Me.Label8)
        Me.PanelEx27.Controls.Add(Me.PictureBox8)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx27.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(1063, 24)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 115
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Gold
        Me.Label9.Location = New System.Drawing.Point(87, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 12)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "(인정상이처는 국비진료)"
        '
        'lblwoundETCmsg
        '
        Me.lblwoundETCmsg.AutoSize = True
        Me.lblwoundETCmsg.Location = New System.Drawing.Point(236, 7)
        Me.lblwoundETCmsg.Name = "lblwoundETCmsg"
        Me.lblwoundETCmsg.Size = New System.Drawing.Size(0, 12)
        Me.lblwoundETCmsg.TabIndex = 114
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(24, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 12)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "등외 판정"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(8, 7)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 104
        Me.PictureBox8.TabStop = False
        '
        'PanelEx9
        '
        Me.PanelEx9.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx9.Controls.Add(Me.PanelEx13)
        Me.PanelEx9.Controls.Add(Me.PanelEx5)
        Me.PanelEx9.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx9.Location = New System.Drawing.Point(0, 509)
        Me.PanelEx9.Name = "PanelEx9"
        Me.PanelEx9.Size = New System.Drawing.Size(1063, 138)
        Me.PanelEx9.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx9.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx9.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx9.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx9.Style.GradientAngle = 90
        Me.PanelEx9.TabIndex = 29
        '
        'PanelEx13
        '
        Me.PanelEx13.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx13.Controls.Add(Me.sprSinGum)
        Me.PanelEx13.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx13.Location = New System.Drawing.Point(0, 24)
        Me.PanelEx13.Name = "PanelEx13"
        Me.PanelEx13.Size = New System.Drawing.Size(1063, 114)
        Me.PanelEx13.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx13.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx13.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx13.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx13.Style.GradientAngle = 90
        Me.PanelEx13.TabIndex = 108
        '
        'sprSinGum
        '
        Me.sprSinGum.AccessibleDescription = "sprYk, Sheet1"
        Me.sprSinGum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSinGum.EditModeReplace = True
        Me.sprSinGum.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSinGum.Location = New System.Drawing.Point(0, 0)
        Me.sprSinGum.Name = "sprSinGum"
        NamedStyle7.BackColor = System.Drawing.Color.Empty
        NamedStyle7.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle7.ForeColor = System.Drawing.Color.Empty
        NamedStyle7.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle7.Parent = "DataAreaDefault"
        NamedStyle7.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle8.BackColor = System.Drawing.Color.Empty
        TextCellType11.MaxLength = 32000
        NamedStyle8.CellType = TextCellType11
        NamedStyle8.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle8.ForeColor = System.Drawing.Color.Empty
        NamedStyle8.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle8.Parent = "DataAreaDefault"
        NamedStyle8.Renderer = TextCellType11
        NamedStyle8.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle9.BackColor = System.Drawing.Color.Empty
        TextCellType12.Static = True
        NamedStyle9.CellType = TextCellType12
        NamedStyle9.ForeColor = System.Drawing.Color.Empty
        NamedStyle9.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle9.Renderer = TextCellType12
        NamedStyle9.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle7, NamedStyle8, NamedStyle9})
        Me.sprSinGum.RetainSelectionBlock = False
        Me.sprSinGum.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSinGum_Sheet1})
        Me.sprSinGum.Size = New System.Drawing.Size(1063, 114)
        Me.sprSinGum.TabIndex = 600
        Me.sprSinGum.TabStripRatio = 0.6R
        TipAppearance3.BackColor = System.Drawing.SystemColors.Info
        TipAppearance3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprSinGum.TextTipAppearance = TipAppearance3
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap13.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSinGum.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap13)
        InputMap14.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap14.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSinGum.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap14)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap15.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSinGum.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap15)
        InputMap16.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprSinGum.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap16)
        InputMap17.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap17.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSinGum.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap17)
        InputMap18.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprSinGum.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap18)
        '
        'sprSinGum_Sheet1
        '
        Me.sprSinGum_Sheet1.Reset()
        Me.sprSinGum_Sheet1.SheetName = "Sheet1"
        Me.sprSinGum_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSinGum_Sheet1.ColumnCount = 6
        Me.sprSinGum_Sheet1.RowCount = 0
        Me.sprSinGum_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSinGum_Sheet1.ActiveColumnIndex = -1
        Me.sprSinGum_Sheet1.ActiveRowIndex = -1
        Me.sprSinGum_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprSinGum_Sheet1.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprSinGum_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprSinGum_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "군별(전공시기)"
        Me.sprSinGum_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "인정 상이처명"
        Me.sprSinGum_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "등급"
        Me.sprSinGum_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "처리결과"
        Me.sprSinGum_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "처리일자"
        Me.sprSinGum_Sheet1.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprSinGum_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprSinGum_Sheet1.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprSinGum_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprSinGum_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprSinGum_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(0).Width = 123.0!
        TextCellType13.ReadOnly = True
        Me.sprSinGum_Sheet1.Columns.Get(1).CellType = TextCellType13
        Me.sprSinGum_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(1).Label = "군별(전공시기)"
        Me.sprSinGum_Sheet1.Columns.Get(1).Tag = "군별"
        Me.sprSinGum_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(1).Width = 173.0!
        Me.sprSinGum_Sheet1.Columns.Get(2).CellType = TextCellType14
        Me.sprSinGum_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(2).Label = "인정 상이처명"
        Me.sprSinGum_Sheet1.Columns.Get(2).Tag = "인정상이처명"
        Me.sprSinGum_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(2).Width = 329.0!
        Me.sprSinGum_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(3).Label = "등급"
        Me.sprSinGum_Sheet1.Columns.Get(3).Tag = "등급"
        Me.sprSinGum_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(3).Width = 61.0!
        Me.sprSinGum_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(4).Label = "처리결과"
        Me.sprSinGum_Sheet1.Columns.Get(4).Tag = "처리결과"
        Me.sprSinGum_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(4).Width = 144.0!
        Me.sprSinGum_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(5).Label = "처리일자"
        Me.sprSinGum_Sheet1.Columns.Get(5).Tag = "처리일자"
        Me.sprSinGum_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSinGum_Sheet1.Columns.Get(5).Width = 114.0!
        Me.sprSinGum_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.DefaultStyle.Locked = False
        Me.sprSinGum_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSinGum_Sheet1.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprSinGum_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSinGum_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.RowHeader.Visible = False
        Me.sprSinGum_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSinGum_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSinGum_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSinGum_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSinGum_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSinGum_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSinGum_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx5
        '
        Me.PanelEx5.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx5.Controls.Add(Me.Label11)
        Me.PanelEx5.Controls.Add(Me.PictureBox7)
        Me.PanelEx5.Controls.Add(Me.Label7)
        Me.PanelEx5.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx5.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx5.Name = "PanelEx5"
        Me.PanelEx5.Size = New System.Drawing.Size(1063, 24)
        Me.PanelEx5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx5.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx5.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx5.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx5.Style.GradientAngle = 90
        Me.PanelEx5.TabIndex = 160
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Gold
        Me.Label11.Location = New System.Drawing.Point(91, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 12)
        Me.Label11.TabIndex = 118
        Me.Label11.Text = "(인정상이처는 국비진료)"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 117
        Me.PictureBox7.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(28, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 12)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "신검 정보"
        '
        'PanelEx6
        '
        Me.PanelEx6.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx6.Controls.Add(Me.pnlSangilchu)
        Me.PanelEx6.Controls.Add(Me.PanelEx25)
        Me.PanelEx6.Controls.Add(Me.PanelEx8)
        Me.PanelEx6.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx6.Location = New System.Drawing.Point(0, 409)
        Me.PanelEx6.Name = "PanelEx6"
        Me.PanelEx6.Size = New System.Drawing.Size(1063, 100)
        Me.PanelEx6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx6.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx6.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx6.Style.GradientAngle = 90
        Me.PanelEx6.TabIndex = 17
        '
        'pnlSangilchu
        '
        Me.pnlSangilchu.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlSangilchu.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlSangilchu.Controls.Add(Me.sprSangicheo)
        Me.pnlSangilchu.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlSangilchu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSangilchu.Location = New System.Drawing.Point(0, 24)
        Me.pnlSangilchu.Name = "pnlSangilchu"
        Me.pnlSangilchu.Size = New System.Drawing.Size(609, 76)
        Me.pnlSangilchu.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlSangilchu.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlSangilchu.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlSangilchu.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlSangilchu.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlSangilchu.Style.GradientAngle = 90
        Me.pnlSangilchu.TabIndex = 104
        '
        'sprSangicheo
        '
        Me.sprSangicheo.AccessibleDescription = "sprYk, Sheet1"
        Me.sprSangicheo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSangicheo.EditModeReplace = True
        Me.sprSangicheo.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSangicheo.Location = New System.Drawing.Point(0, 0)
        Me.sprSangicheo.Name = "sprSangicheo"
        NamedStyle10.BackColor = System.Drawing.Color.Empty
        NamedStyle10.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle10.ForeColor = System.Drawing.Color.Empty
        NamedStyle10.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle10.Parent = "DataAreaDefault"
        NamedStyle10.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle11.BackColor = System.Drawing.Color.Empty
        TextCellType15.MaxLength = 32000
        NamedStyle11.CellType = TextCellType15
        NamedStyle11.Font = New System.Drawing.Font("돋움", 9.0!)
        NamedStyle11.ForeColor = System.Drawing.Color.Empty
        NamedStyle11.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        NamedStyle11.Parent = "DataAreaDefault"
        NamedStyle11.Renderer = TextCellType15
        NamedStyle11.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        NamedStyle12.BackColor = System.Drawing.Color.Empty
        TextCellType16.Static = True
        NamedStyle12.CellType = TextCellType16
        NamedStyle12.ForeColor = System.Drawing.Color.Empty
        NamedStyle12.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        NamedStyle12.Renderer = TextCellType16
        NamedStyle12.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSangicheo.NamedStyles.AddRange(New FarPoint.Win.Spread.NamedStyle() {NamedStyle10, NamedStyle11, NamedStyle12})
        Me.sprSangicheo.RetainSelectionBlock = False
        Me.sprSangicheo.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSangicheo_Sheet1})
        Me.sprSangicheo.Size = New System.Drawing.Size(609, 76)
        Me.sprSangicheo.TabIndex = 526
        Me.sprSangicheo.TabStripRatio = 0.6R
        TipAppearance4.BackColor = System.Drawing.SystemColors.Info
        TipAppearance4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        TipAppearance4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.sprSangicheo.TextTipAppearance = TipAppearance4
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap19.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSangicheo.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap19)
        InputMap20.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap20.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSangicheo.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap20)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StartEditing)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSangicheo.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap21)
        InputMap22.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprSangicheo.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap22)
        InputMap23.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.None)
        InputMap23.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), FarPoint.Win.Spread.SpreadActions.None)
        Me.sprSangicheo.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.ReadOnly, InputMap23)
        InputMap24.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), FarPoint.Win.Spread.SpreadActions.StopEditing)
        Me.sprSangicheo.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.RowMode, InputMap24)
        '
        'sprSangicheo_Sheet1
        '
        Me.sprSangicheo_Sheet1.Reset()
        Me.sprSangicheo_Sheet1.SheetName = "Sheet1"
        Me.sprSangicheo_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSangicheo_Sheet1.ColumnCount = 4
        Me.sprSangicheo_Sheet1.RowCount = 0
        Me.sprSangicheo_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSangicheo_Sheet1.ActiveColumnIndex = -1
        Me.sprSangicheo_Sheet1.ActiveRowIndex = -1
        Me.sprSangicheo_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Classic
        Me.sprSangicheo_Sheet1.ColumnFooter.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprSangicheo_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "순번"
        Me.sprSangicheo_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "대상구분"
        Me.sprSangicheo_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "상이처등급(비율)"
        Me.sprSangicheo_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "판정일자"
        Me.sprSangicheo_Sheet1.ColumnHeader.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprSangicheo_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ColumnHeader.Rows.Get(0).Height = 23.0!
        Me.sprSangicheo_Sheet1.Columns.Default.SortIndicator = FarPoint.Win.Spread.Model.SortIndicator.Ascending
        Me.sprSangicheo_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSangicheo_Sheet1.Columns.Get(0).Label = "순번"
        Me.sprSangicheo_Sheet1.Columns.Get(0).Tag = "순번"
        Me.sprSangicheo_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSangicheo_Sheet1.Columns.Get(0).Width = 54.0!
        TextCellType17.ReadOnly = True
        Me.sprSangicheo_Sheet1.Columns.Get(1).CellType = TextCellType17
        Me.sprSangicheo_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSangicheo_Sheet1.Columns.Get(1).Label = "대상구분"
        Me.sprSangicheo_Sheet1.Columns.Get(1).Tag = "대상구분"
        Me.sprSangicheo_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSangicheo_Sheet1.Columns.Get(1).Width = 128.0!
        Me.sprSangicheo_Sheet1.Columns.Get(2).CellType = TextCellType18
        Me.sprSangicheo_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSangicheo_Sheet1.Columns.Get(2).Label = "상이처등급(비율)"
        Me.sprSangicheo_Sheet1.Columns.Get(2).Tag = "상이처등급"
        Me.sprSangicheo_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSangicheo_Sheet1.Columns.Get(2).Width = 282.0!
        Me.sprSangicheo_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSangicheo_Sheet1.Columns.Get(3).Label = "판정일자"
        Me.sprSangicheo_Sheet1.Columns.Get(3).Tag = "판정일자"
        Me.sprSangicheo_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.Columns.Get(3).Width = 129.0!
        Me.sprSangicheo_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.DefaultStyle.Locked = False
        Me.sprSangicheo_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSangicheo_Sheet1.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarDefault"
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.Parent = "RowHeaderDefault"
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ReadOnly
        Me.sprSangicheo_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSangicheo_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.Parent = "HeaderDefault"
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.RowHeader.Visible = False
        Me.sprSangicheo_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSangicheo_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSangicheo_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSangicheo_Sheet1.SheetCornerStyle.Parent = "HeaderDefault"
        Me.sprSangicheo_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSangicheo_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprSangicheo_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx25
        '
        Me.PanelEx25.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx25.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx25.Controls.Add(Me.PictureBox5)
        Me.PanelEx25.Controls.Add(Me.Label5)
        Me.PanelEx25.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx25.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx25.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx25.Name = "PanelEx25"
        Me.PanelEx25.Size = New System.Drawing.Size(609, 24)
        Me.PanelEx25.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx25.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx25.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx25.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx25.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx25.Style.GradientAngle = 90
        Me.PanelEx25.TabIndex = 156
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox5.TabIndex = 102
        Me.PictureBox5.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(28, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 12)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "상이처 정보"
        '
        'PanelEx8
        '
        Me.PanelEx8.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx8.Controls.Add(Me.PanelEx26)
        Me.PanelEx8.Controls.Add(Me.PanelEx24)
        Me.PanelEx8.Controls.Add(Me.txtKCD)
        Me.PanelEx8.Controls.Add(Me.LabelX24)
        Me.PanelEx8.Controls.Add(Me.txtKCDcode)
        Me.PanelEx8.Controls.Add(Me.LabelX25)
        Me.PanelEx8.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx8.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEx8.Location = New System.Drawing.Point(609, 0)
        Me.PanelEx8.Name = "PanelEx8"
        Me.PanelEx8.Size = New System.Drawing.Size(454, 100)
        Me.PanelEx8.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx8.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx8.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx8.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx8.Style.GradientAngle = 90
        Me.PanelEx8.TabIndex = 527
        '
        'PanelEx26
        '
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx26.Controls.Add(Me.PictureBox6)
        Me.PanelEx26.Controls.Add(Me.Label6)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx26.Location = New System.Drawing.Point(10, 0)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Size = New System.Drawing.Size(444, 24)
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx26.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 171
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 104
        Me.PictureBox6.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(24, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 12)
        Me.Label6.TabIndex = 103
        Me.Label6.Text = "인정상이처 정보"
        '
        'PanelEx24
        '
        Me.PanelEx24.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx24.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx24.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx24.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx24.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx24.Name = "PanelEx24"
        Me.PanelEx24.Size = New System.Drawing.Size(10, 100)
        Me.PanelEx24.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx24.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx24.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx24.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx24.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx24.Style.GradientAngle = 90
        Me.PanelEx24.TabIndex = 167
        '
        'txtKCD
        '
        Me.txtKCD.Border.Class = "TextBoxBorder"
        Me.txtKCD.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKCD.Location = New System.Drawing.Point(135, 61)
        Me.txtKCD.Name = "txtKCD"
        Me.txtKCD.PreventEnterBeep = True
        Me.txtKCD.ReadOnly = True
        Me.txtKCD.Size = New System.Drawing.Size(263, 21)
        Me.txtKCD.TabIndex = 529
        '
        'LabelX24
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(39, 61)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(88, 23)
        Me.LabelX24.TabIndex = 135
        Me.LabelX24.Text = "인정 상이처 :"
        Me.LabelX24.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtKCDcode
        '
        Me.txtKCDcode.Border.Class = "TextBoxBorder"
        Me.txtKCDcode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtKCDcode.Location = New System.Drawing.Point(135, 35)
        Me.txtKCDcode.Name = "txtKCDcode"
        Me.txtKCDcode.PreventEnterBeep = True
        Me.txtKCDcode.ReadOnly = True
        Me.txtKCDcode.Size = New System.Drawing.Size(145, 21)
        Me.txtKCDcode.TabIndex = 528
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(52, 35)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(75, 23)
        Me.LabelX25.TabIndex = 133
        Me.LabelX25.Text = "KCD code :"
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PanelEx7
        '
        Me.PanelEx7.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx7.Controls.Add(Me.PanelEx21)
        Me.PanelEx7.Controls.Add(Me.txtSugwonRegPro)
        Me.PanelEx7.Controls.Add(Me.LabelX23)
        Me.PanelEx7.Controls.Add(Me.txtSugwonHP)
        Me.PanelEx7.Controls.Add(Me.LabelX22)
        Me.PanelEx7.Controls.Add(Me.txtSugwonTel)
        Me.PanelEx7.Controls.Add(Me.LabelX18)
        Me.PanelEx7.Controls.Add(Me.txtSugwonJuso)
        Me.PanelEx7.Controls.Add(Me.LabelX13)
        Me.PanelEx7.Controls.Add(Me.txtSugwonJgs)
        Me.PanelEx7.Controls.Add(Me.LabelX14)
        Me.PanelEx7.Controls.Add(Me.txtSugwonRegDate)
        Me.PanelEx7.Controls.Add(Me.LabelX15)
        Me.PanelEx7.Controls.Add(Me.txtSugwonJin)
        Me.PanelEx7.Controls.Add(Me.LabelX16)
        Me.PanelEx7.Controls.Add(Me.txtSugwonJumin)
        Me.PanelEx7.Controls.Add(Me.LabelX17)
        Me.PanelEx7.Controls.Add(Me.txtSugwonGwange)
        Me.PanelEx7.Controls.Add(Me.LabelX19)
        Me.PanelEx7.Controls.Add(Me.txtSugwonJiChung)
        Me.PanelEx7.Controls.Add(Me.LabelX20)
        Me.PanelEx7.Controls.Add(Me.txtSugwonName)
        Me.PanelEx7.Controls.Add(Me.LabelX21)
        Me.PanelEx7.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx7.Location = New System.Drawing.Point(0, 275)
        Me.PanelEx7.Name = "PanelEx7"
        Me.PanelEx7.Size = New System.Drawing.Size(1063, 134)
        Me.PanelEx7.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx7.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx7.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx7.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx7.Style.GradientAngle = 90
        Me.PanelEx7.TabIndex = 514
        '
        'PanelEx21
        '
        Me.PanelEx21.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx21.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx21.Controls.Add(Me.PictureBox4)
        Me.PanelEx21.Controls.Add(Me.Label4)
        Me.PanelEx21.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx21.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx21.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx21.Name = "PanelEx21"
        Me.PanelEx21.Size = New System.Drawing.Size(1063, 24)
        Me.PanelEx21.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx21.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx21.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx21.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx21.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx21.Style.GradientAngle = 90
        Me.PanelEx21.TabIndex = 152
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 100
        Me.PictureBox4.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(28, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 12)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "수권자 정보"
        '
        'txtSugwonRegPro
        '
        Me.txtSugwonRegPro.Border.Class = "TextBoxBorder"
        Me.txtSugwonRegPro.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonRegPro.Location = New System.Drawing.Point(895, 93)
        Me.txtSugwonRegPro.Name = "txtSugwonRegPro"
        Me.txtSugwonRegPro.PreventEnterBeep = True
        Me.txtSugwonRegPro.ReadOnly = True
        Me.txtSugwonRegPro.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonRegPro.TabIndex = 525
        '
        'LabelX23
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(793, 95)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(96, 23)
        Me.LabelX23.TabIndex = 145
        Me.LabelX23.Text = "등록처리일자 :"
        Me.LabelX23.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonHP
        '
        Me.txtSugwonHP.Border.Class = "TextBoxBorder"
        Me.txtSugwonHP.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonHP.Location = New System.Drawing.Point(895, 64)
        Me.txtSugwonHP.Name = "txtSugwonHP"
        Me.txtSugwonHP.PreventEnterBeep = True
        Me.txtSugwonHP.ReadOnly = True
        Me.txtSugwonHP.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonHP.TabIndex = 522
        '
        'LabelX22
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(793, 64)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(96, 23)
        Me.LabelX22.TabIndex = 143
        Me.LabelX22.Text = "휴대폰번호 :"
        Me.LabelX22.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonTel
        '
        Me.txtSugwonTel.Border.Class = "TextBoxBorder"
        Me.txtSugwonTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonTel.Location = New System.Drawing.Point(637, 64)
        Me.txtSugwonTel.Name = "txtSugwonTel"
        Me.txtSugwonTel.PreventEnterBeep = True
        Me.txtSugwonTel.ReadOnly = True
        Me.txtSugwonTel.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonTel.TabIndex = 521
        '
        'LabelX18
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(564, 64)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(67, 23)
        Me.LabelX18.TabIndex = 141
        Me.LabelX18.Text = "전화번호 :"
        Me.LabelX18.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonJuso
        '
        Me.txtSugwonJuso.Border.Class = "TextBoxBorder"
        Me.txtSugwonJuso.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonJuso.Location = New System.Drawing.Point(393, 94)
        Me.txtSugwonJuso.Name = "txtSugwonJuso"
        Me.txtSugwonJuso.PreventEnterBeep = True
        Me.txtSugwonJuso.ReadOnly = True
        Me.txtSugwonJuso.Size = New System.Drawing.Size(389, 21)
        Me.txtSugwonJuso.TabIndex = 524
        '
        'LabelX13
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(307, 94)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(80, 23)
        Me.LabelX13.TabIndex = 139
        Me.LabelX13.Text = "(우편) 주소"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonJgs
        '
        Me.txtSugwonJgs.Border.Class = "TextBoxBorder"
        Me.txtSugwonJgs.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonJgs.Location = New System.Drawing.Point(134, 93)
        Me.txtSugwonJgs.Name = "txtSugwonJgs"
        Me.txtSugwonJgs.PreventEnterBeep = True
        Me.txtSugwonJgs.ReadOnly = True
        Me.txtSugwonJgs.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonJgs.TabIndex = 523
        '
        'LabelX14
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(14, 93)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(107, 23)
        Me.LabelX14.TabIndex = 137
        Me.LabelX14.Text = "전공사상시기 :"
        Me.LabelX14.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonRegDate
        '
        Me.txtSugwonRegDate.Border.Class = "TextBoxBorder"
        Me.txtSugwonRegDate.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonRegDate.Location = New System.Drawing.Point(393, 65)
        Me.txtSugwonRegDate.Name = "txtSugwonRegDate"
        Me.txtSugwonRegDate.PreventEnterBeep = True
        Me.txtSugwonRegDate.ReadOnly = True
        Me.txtSugwonRegDate.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonRegDate.TabIndex = 520
        '
        'LabelX15
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(320, 65)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(67, 23)
        Me.LabelX15.TabIndex = 135
        Me.LabelX15.Text = "등록일자 :"
        Me.LabelX15.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonJin
        '
        Me.txtSugwonJin.Border.Class = "TextBoxBorder"
        Me.txtSugwonJin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonJin.Location = New System.Drawing.Point(895, 35)
        Me.txtSugwonJin.Name = "txtSugwonJin"
        Me.txtSugwonJin.PreventEnterBeep = True
        Me.txtSugwonJin.ReadOnly = True
        Me.txtSugwonJin.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonJin.TabIndex = 518
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(793, 34)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(96, 23)
        Me.LabelX16.TabIndex = 133
        Me.LabelX16.Text = "진료여부 :"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonJumin
        '
        Me.txtSugwonJumin.Border.Class = "TextBoxBorder"
        Me.txtSugwonJumin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonJumin.Location = New System.Drawing.Point(393, 35)
        Me.txtSugwonJumin.Name = "txtSugwonJumin"
        Me.txtSugwonJumin.PreventEnterBeep = True
        Me.txtSugwonJumin.ReadOnly = True
        Me.txtSugwonJumin.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonJumin.TabIndex = 516
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(289, 34)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(98, 23)
        Me.LabelX17.TabIndex = 131
        Me.LabelX17.Text = "주민등록번호 :"
        Me.LabelX17.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonGwange
        '
        Me.txtSugwonGwange.Border.Class = "TextBoxBorder"
        Me.txtSugwonGwange.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonGwange.Location = New System.Drawing.Point(637, 33)
        Me.txtSugwonGwange.Name = "txtSugwonGwange"
        Me.txtSugwonGwange.PreventEnterBeep = True
        Me.txtSugwonGwange.ReadOnly = True
        Me.txtSugwonGwange.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonGwange.TabIndex = 517
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(586, 34)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(45, 23)
        Me.LabelX19.TabIndex = 127
        Me.LabelX19.Text = "관 계 :"
        Me.LabelX19.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonJiChung
        '
        Me.txtSugwonJiChung.Border.Class = "TextBoxBorder"
        Me.txtSugwonJiChung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonJiChung.Location = New System.Drawing.Point(134, 64)
        Me.txtSugwonJiChung.Name = "txtSugwonJiChung"
        Me.txtSugwonJiChung.PreventEnterBeep = True
        Me.txtSugwonJiChung.ReadOnly = True
        Me.txtSugwonJiChung.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonJiChung.TabIndex = 519
        '
        'LabelX20
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(41, 64)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(79, 23)
        Me.LabelX20.TabIndex = 125
        Me.LabelX20.Text = "지 청 :"
        Me.LabelX20.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtSugwonName
        '
        Me.txtSugwonName.Border.Class = "TextBoxBorder"
        Me.txtSugwonName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSugwonName.Location = New System.Drawing.Point(134, 35)
        Me.txtSugwonName.Name = "txtSugwonName"
        Me.txtSugwonName.PreventEnterBeep = True
        Me.txtSugwonName.ReadOnly = True
        Me.txtSugwonName.Size = New System.Drawing.Size(145, 21)
        Me.txtSugwonName.TabIndex = 515
        '
        'LabelX21
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(45, 35)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(75, 23)
        Me.LabelX21.TabIndex = 99
        Me.LabelX21.Text = "성 명 :"
        Me.LabelX21.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PanelEx4
        '
        Me.PanelEx4.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx4.Controls.Add(Me.PanelEx19)
        Me.PanelEx4.Controls.Add(Me.PanelEx12)
        Me.PanelEx4.Controls.Add(Me.txtRdINaeyok)
        Me.PanelEx4.Controls.Add(Me.LabelX9)
        Me.PanelEx4.Controls.Add(Me.txtRdINsayu)
        Me.PanelEx4.Controls.Add(Me.LabelX8)
        Me.PanelEx4.Controls.Add(Me.txtRdIDgubun)
        Me.PanelEx4.Controls.Add(Me.LabelX7)
        Me.PanelEx4.Controls.Add(Me.txtRdIBohun)
        Me.PanelEx4.Controls.Add(Me.LabelX6)
        Me.PanelEx4.Controls.Add(Me.txtRdIJumin)
        Me.PanelEx4.Controls.Add(Me.LabelX5)
        Me.PanelEx4.Controls.Add(Me.txtRdIName)
        Me.PanelEx4.Controls.Add(Me.LabelX4)
        Me.PanelEx4.Controls.Add(Me.txtRdIGwange)
        Me.PanelEx4.Controls.Add(Me.LabelX3)
        Me.PanelEx4.Controls.Add(Me.txtRdIYname)
        Me.PanelEx4.Controls.Add(Me.LabelX2)
        Me.PanelEx4.Controls.Add(Me.txtRdIGubun)
        Me.PanelEx4.Controls.Add(Me.LabelX1)
        Me.PanelEx4.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx4.Location = New System.Drawing.Point(0, 113)
        Me.PanelEx4.Name = "PanelEx4"
        Me.PanelEx4.Size = New System.Drawing.Size(1063, 162)
        Me.PanelEx4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx4.Style.GradientAngle = 90
        Me.PanelEx4.TabIndex = 1
        '
        'PanelEx19
        '
        Me.PanelEx19.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx19.Controls.Add(Me.Label2)
        Me.PanelEx19.Controls.Add(Me.PictureBox1)
        Me.PanelEx19.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx19.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx19.Name = "PanelEx19"
        Me.PanelEx19.Size = New System.Drawing.Size(709, 24)
        Me.PanelEx19.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx19.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx19.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx19.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx19.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx19.Style.GradientAngle = 90
        Me.PanelEx19.TabIndex = 148
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(28, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 12)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "진료 대상자 감면 정보"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 98
        Me.PictureBox1.TabStop = False
        '
        'PanelEx12
        '
        Me.PanelEx12.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx12.Controls.Add(Me.PanelEx22)
        Me.PanelEx12.Controls.Add(Me.PanelEx20)
        Me.PanelEx12.Controls.Add(Me.lblFamilyYNResult)
        Me.PanelEx12.Controls.Add(Me.txtMeritRegDate)
        Me.PanelEx12.Controls.Add(Me.LabelX11)
        Me.PanelEx12.Controls.Add(Me.txtMeritJumin)
        Me.PanelEx12.Controls.Add(Me.LabelX10)
        Me.PanelEx12.Controls.Add(Me.txtMeritName)
        Me.PanelEx12.Controls.Add(Me.LabelX12)
        Me.PanelEx12.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx12.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelEx12.Location = New System.Drawing.Point(709, 0)
        Me.PanelEx12.Name = "PanelEx12"
        Me.PanelEx12.Size = New System.Drawing.Size(354, 162)
        Me.PanelEx12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx12.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx12.Style.GradientAngle = 90
        Me.PanelEx12.TabIndex = 510
        '
        'PanelEx22
        '
        Me.PanelEx22.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx22.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx22.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx22.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx22.Location = New System.Drawing.Point(0, 24)
        Me.PanelEx22.Name = "PanelEx22"
        Me.PanelEx22.Size = New System.Drawing.Size(10, 138)
        Me.PanelEx22.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx22.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx22.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx22.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx22.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx22.Style.GradientAngle = 90
        Me.PanelEx22.TabIndex = 163
        '
        'PanelEx20
        '
        Me.PanelEx20.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx20.Controls.Add(Me.Label3)
        Me.PanelEx20.Controls.Add(Me.PictureBox3)
        Me.PanelEx20.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx20.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx20.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx20.Name = "PanelEx20"
        Me.PanelEx20.Size = New System.Drawing.Size(354, 24)
        Me.PanelEx20.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx20.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx20.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx20.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx20.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx20.Style.GradientAngle = 90
        Me.PanelEx20.TabIndex = 159
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(27, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 12)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "국가유공자 정보"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(11, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 150
        Me.PictureBox3.TabStop = False
        '
        'lblFamilyYNResult
        '
        Me.lblFamilyYNResult.AutoSize = True
        Me.lblFamilyYNResult.ForeColor = System.Drawing.Color.Black
        Me.lblFamilyYNResult.Location = New System.Drawing.Point(127, 7)
        Me.lblFamilyYNResult.Name = "lblFamilyYNResult"
        Me.lblFamilyYNResult.Size = New System.Drawing.Size(0, 12)
        Me.lblFamilyYNResult.TabIndex = 155
        '
        'txtMeritRegDate
        '
        Me.txtMeritRegDate.Border.Class = "TextBoxBorder"
        Me.txtMeritRegDate.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMeritRegDate.Location = New System.Drawing.Point(129, 96)
        Me.txtMeritRegDate.Name = "txtMeritRegDate"
        Me.txtMeritRegDate.PreventEnterBeep = True
        Me.txtMeritRegDate.ReadOnly = True
        Me.txtMeritRegDate.Size = New System.Drawing.Size(145, 21)
        Me.txtMeritRegDate.TabIndex = 513
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(36, 96)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(84, 23)
        Me.LabelX11.TabIndex = 151
        Me.LabelX11.Text = "등록일자 :"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtMeritJumin
        '
        Me.txtMeritJumin.Border.Class = "TextBoxBorder"
        Me.txtMeritJumin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMeritJumin.Location = New System.Drawing.Point(129, 69)
        Me.txtMeritJumin.Name = "txtMeritJumin"
        Me.txtMeritJumin.PreventEnterBeep = True
        Me.txtMeritJumin.ReadOnly = True
        Me.txtMeritJumin.Size = New System.Drawing.Size(145, 21)
        Me.txtMeritJumin.TabIndex = 512
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(32, 69)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(88, 23)
        Me.LabelX10.TabIndex = 153
        Me.LabelX10.Text = "주민등록번호 :"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtMeritName
        '
        Me.txtMeritName.Border.Class = "TextBoxBorder"
        Me.txtMeritName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMeritName.Location = New System.Drawing.Point(129, 41)
        Me.txtMeritName.Name = "txtMeritName"
        Me.txtMeritName.PreventEnterBeep = True
        Me.txtMeritName.ReadOnly = True
        Me.txtMeritName.Size = New System.Drawing.Size(145, 21)
        Me.txtMeritName.TabIndex = 511
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(66, 41)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(46, 23)
        Me.LabelX12.TabIndex = 149
        Me.LabelX12.Text = "성 명 :"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdINaeyok
        '
        Me.txtRdINaeyok.Border.Class = "TextBoxBorder"
        Me.txtRdINaeyok.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdINaeyok.Location = New System.Drawing.Point(119, 123)
        Me.txtRdINaeyok.Name = "txtRdINaeyok"
        Me.txtRdINaeyok.PreventEnterBeep = True
        Me.txtRdINaeyok.ReadOnly = True
        Me.txtRdINaeyok.Size = New System.Drawing.Size(566, 21)
        Me.txtRdINaeyok.TabIndex = 509
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(10, 124)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(93, 23)
        Me.LabelX9.TabIndex = 139
        Me.LabelX9.Text = "감면세부내역 :"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdINsayu
        '
        Me.txtRdINsayu.Border.Class = "TextBoxBorder"
        Me.txtRdINsayu.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdINsayu.Location = New System.Drawing.Point(119, 95)
        Me.txtRdINsayu.Name = "txtRdINsayu"
        Me.txtRdINsayu.PreventEnterBeep = True
        Me.txtRdINsayu.ReadOnly = True
        Me.txtRdINsayu.Size = New System.Drawing.Size(325, 21)
        Me.txtRdINsayu.TabIndex = 507
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(8, 95)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(95, 23)
        Me.LabelX8.TabIndex = 137
        Me.LabelX8.Text = "감면불가사유 :"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIDgubun
        '
        Me.txtRdIDgubun.Border.Class = "TextBoxBorder"
        Me.txtRdIDgubun.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIDgubun.Location = New System.Drawing.Point(551, 90)
        Me.txtRdIDgubun.Name = "txtRdIDgubun"
        Me.txtRdIDgubun.PreventEnterBeep = True
        Me.txtRdIDgubun.ReadOnly = True
        Me.txtRdIDgubun.Size = New System.Drawing.Size(134, 21)
        Me.txtRdIDgubun.TabIndex = 508
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(452, 90)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(93, 23)
        Me.LabelX7.TabIndex = 135
        Me.LabelX7.Text = "대상구분 :"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIBohun
        '
        Me.txtRdIBohun.Border.Class = "TextBoxBorder"
        Me.txtRdIBohun.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIBohun.Location = New System.Drawing.Point(119, 66)
        Me.txtRdIBohun.Name = "txtRdIBohun"
        Me.txtRdIBohun.PreventEnterBeep = True
        Me.txtRdIBohun.ReadOnly = True
        Me.txtRdIBohun.Size = New System.Drawing.Size(116, 21)
        Me.txtRdIBohun.TabIndex = 504
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(8, 66)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(95, 23)
        Me.LabelX6.TabIndex = 133
        Me.LabelX6.Text = "보훈번호 :"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIJumin
        '
        Me.txtRdIJumin.Border.Class = "TextBoxBorder"
        Me.txtRdIJumin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIJumin.Location = New System.Drawing.Point(551, 36)
        Me.txtRdIJumin.Name = "txtRdIJumin"
        Me.txtRdIJumin.PreventEnterBeep = True
        Me.txtRdIJumin.ReadOnly = True
        Me.txtRdIJumin.Size = New System.Drawing.Size(134, 21)
        Me.txtRdIJumin.TabIndex = 503
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(452, 37)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(93, 23)
        Me.LabelX5.TabIndex = 131
        Me.LabelX5.Text = "주민등록번호 :"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIName
        '
        Me.txtRdIName.Border.Class = "TextBoxBorder"
        Me.txtRdIName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIName.Location = New System.Drawing.Point(329, 36)
        Me.txtRdIName.Name = "txtRdIName"
        Me.txtRdIName.PreventEnterBeep = True
        Me.txtRdIName.ReadOnly = True
        Me.txtRdIName.Size = New System.Drawing.Size(115, 21)
        Me.txtRdIName.TabIndex = 502
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(265, 37)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(58, 23)
        Me.LabelX4.TabIndex = 129
        Me.LabelX4.Text = "성 명 :"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIGwange
        '
        Me.txtRdIGwange.Border.Class = "TextBoxBorder"
        Me.txtRdIGwange.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIGwange.Location = New System.Drawing.Point(551, 63)
        Me.txtRdIGwange.Name = "txtRdIGwange"
        Me.txtRdIGwange.PreventEnterBeep = True
        Me.txtRdIGwange.ReadOnly = True
        Me.txtRdIGwange.Size = New System.Drawing.Size(134, 21)
        Me.txtRdIGwange.TabIndex = 506
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(500, 64)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(45, 23)
        Me.LabelX3.TabIndex = 127
        Me.LabelX3.Text = "관 계 :"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIYname
        '
        Me.txtRdIYname.Border.Class = "TextBoxBorder"
        Me.txtRdIYname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIYname.Location = New System.Drawing.Point(329, 63)
        Me.txtRdIYname.Name = "txtRdIYname"
        Me.txtRdIYname.PreventEnterBeep = True
        Me.txtRdIYname.ReadOnly = True
        Me.txtRdIYname.Size = New System.Drawing.Size(115, 21)
        Me.txtRdIYname.TabIndex = 505
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(244, 63)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(79, 23)
        Me.LabelX2.TabIndex = 125
        Me.LabelX2.Text = "유공자성명 :"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtRdIGubun
        '
        Me.txtRdIGubun.Border.Class = "TextBoxBorder"
        Me.txtRdIGubun.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRdIGubun.Location = New System.Drawing.Point(119, 36)
        Me.txtRdIGubun.Name = "txtRdIGubun"
        Me.txtRdIGubun.PreventEnterBeep = True
        Me.txtRdIGubun.ReadOnly = True
        Me.txtRdIGubun.Size = New System.Drawing.Size(116, 21)
        Me.txtRdIGubun.TabIndex = 501
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(28, 37)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 99
        Me.LabelX1.Text = "감면구분 :"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.btnExit)
        Me.PanelEx3.Controls.Add(Me.btnConfirm)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(0, 824)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(1063, 87)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.LightSlateGray
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 11
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnExit.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnExit.Location = New System.Drawing.Point(543, 18)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(105, 57)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnExit.Symbol = ChrW(&HF00D)
        Me.btnExit.SymbolSize = 20.0!
        Me.btnExit.TabIndex = 107
        Me.btnExit.Text = "취소"
        Me.btnExit.TextColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        '
        'btnConfirm
        '
        Me.btnConfirm.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnConfirm.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnConfirm.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnConfirm.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnConfirm.Location = New System.Drawing.Point(428, 18)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(105, 57)
        Me.btnConfirm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnConfirm.Symbol = ChrW(&HF00C)
        Me.btnConfirm.SymbolSize = 20.0!
        Me.btnConfirm.TabIndex = 102
        Me.btnConfirm.Text = "확인"
        Me.btnConfirm.TextColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(104, Byte), Integer))
        '
        'frmBohunQualify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1063, 911)
        Me.Controls.Add(Me.PanelEx3)
        Me.Controls.Add(Me.PanelEx2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBohunQualify"
        Me.Text = "보훈자격확인"
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.PanelEx10.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSprQulify.ResumeLayout(False)
        CType(Me.sprQulify, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprQulify_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.PanelEx29.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx17.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.PanelEx28.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx11.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        CType(Me.sprDeungWe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprDeungWe_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx27.ResumeLayout(False)
        Me.PanelEx27.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx9.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        CType(Me.sprSinGum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSinGum_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.PanelEx5.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx6.ResumeLayout(False)
        Me.pnlSangilchu.ResumeLayout(False)
        CType(Me.sprSangicheo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSangicheo_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx25.ResumeLayout(False)
        Me.PanelEx25.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx26.ResumeLayout(False)
        Me.PanelEx26.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx7.ResumeLayout(False)
        Me.PanelEx21.ResumeLayout(False)
        Me.PanelEx21.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        Me.PanelEx19.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx12.PerformLayout()
        Me.PanelEx20.ResumeLayout(False)
        Me.PanelEx20.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
