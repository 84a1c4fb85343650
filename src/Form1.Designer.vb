<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SelectYourPS3VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PS3FatAlphaSeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHAxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHBxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHCxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHDxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHExxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHFxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHGxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHHxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHIxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHJxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHKxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHLxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHMxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHNxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHOxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHPxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECHQxxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PS3Slim2000SeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH20xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH20xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH21xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH21xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxAToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxBToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxAToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxBToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxAToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxBToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxAToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxBToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxAToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH25xxBToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PS3Slim3000SeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH30xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH30xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PS3SuperSlim4000SeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH40xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH40xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH40xxCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH42xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH42xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH42xxCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH42xxAToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH42xxBToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH42xxCToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH43xxAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH43xxBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CECH43xxCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinVerChkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtractToMyFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformationMinVerChkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.E3FlasherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatebinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtractToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MenuStrip1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 221)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(7, 57)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(347, 149)
        Me.TextBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(136, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = " v2.0 By privevia"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectYourPS3VersionToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 16)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(354, 44)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SelectYourPS3VersionToolStripMenuItem
        '
        Me.SelectYourPS3VersionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PS3FatAlphaSeriesToolStripMenuItem, Me.PS3Slim2000SeriesToolStripMenuItem, Me.PS3Slim3000SeriesToolStripMenuItem, Me.PS3SuperSlim4000SeriesToolStripMenuItem, Me.MinVerChkToolStripMenuItem, Me.E3FlasherToolStripMenuItem})
        Me.SelectYourPS3VersionToolStripMenuItem.Name = "SelectYourPS3VersionToolStripMenuItem"
        Me.SelectYourPS3VersionToolStripMenuItem.Size = New System.Drawing.Size(347, 19)
        Me.SelectYourPS3VersionToolStripMenuItem.Text = "Select Your PS3 Version"
        '
        'PS3FatAlphaSeriesToolStripMenuItem
        '
        Me.PS3FatAlphaSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CECHAxxToolStripMenuItem, Me.CECHBxxToolStripMenuItem, Me.CECHCxxToolStripMenuItem, Me.CECHDxxToolStripMenuItem, Me.CECHExxToolStripMenuItem, Me.CECHFxxToolStripMenuItem, Me.CECHGxxToolStripMenuItem, Me.CECHHxxToolStripMenuItem, Me.CECHIxxToolStripMenuItem, Me.CECHJxxToolStripMenuItem, Me.CECHKxxToolStripMenuItem, Me.CECHLxxToolStripMenuItem, Me.CECHMxxToolStripMenuItem, Me.CECHNxxToolStripMenuItem, Me.CECHOxxToolStripMenuItem, Me.CECHPxxToolStripMenuItem, Me.CECHQxxToolStripMenuItem})
        Me.PS3FatAlphaSeriesToolStripMenuItem.Name = "PS3FatAlphaSeriesToolStripMenuItem"
        Me.PS3FatAlphaSeriesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PS3FatAlphaSeriesToolStripMenuItem.Text = "PS3 Fat (Alpha series)"
        '
        'CECHAxxToolStripMenuItem
        '
        Me.CECHAxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHAxxToolStripMenuItem.Name = "CECHAxxToolStripMenuItem"
        Me.CECHAxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHAxxToolStripMenuItem.Text = "CECHAxx ✓"
        '
        'CECHBxxToolStripMenuItem
        '
        Me.CECHBxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHBxxToolStripMenuItem.Name = "CECHBxxToolStripMenuItem"
        Me.CECHBxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHBxxToolStripMenuItem.Text = "CECHBxx ✓"
        '
        'CECHCxxToolStripMenuItem
        '
        Me.CECHCxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHCxxToolStripMenuItem.Name = "CECHCxxToolStripMenuItem"
        Me.CECHCxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHCxxToolStripMenuItem.Text = "CECHCxx ✓"
        '
        'CECHDxxToolStripMenuItem
        '
        Me.CECHDxxToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.CECHDxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHDxxToolStripMenuItem.Name = "CECHDxxToolStripMenuItem"
        Me.CECHDxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHDxxToolStripMenuItem.Text = "CECHDxx ✓"
        '
        'CECHExxToolStripMenuItem
        '
        Me.CECHExxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHExxToolStripMenuItem.Name = "CECHExxToolStripMenuItem"
        Me.CECHExxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHExxToolStripMenuItem.Text = "CECHExx ✓"
        '
        'CECHFxxToolStripMenuItem
        '
        Me.CECHFxxToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.CECHFxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHFxxToolStripMenuItem.Name = "CECHFxxToolStripMenuItem"
        Me.CECHFxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHFxxToolStripMenuItem.Text = "CECHFxx ✓"
        '
        'CECHGxxToolStripMenuItem
        '
        Me.CECHGxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHGxxToolStripMenuItem.Name = "CECHGxxToolStripMenuItem"
        Me.CECHGxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHGxxToolStripMenuItem.Text = "CECHGxx ✓"
        '
        'CECHHxxToolStripMenuItem
        '
        Me.CECHHxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHHxxToolStripMenuItem.Name = "CECHHxxToolStripMenuItem"
        Me.CECHHxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHHxxToolStripMenuItem.Text = "CECHHxx ✓"
        '
        'CECHIxxToolStripMenuItem
        '
        Me.CECHIxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHIxxToolStripMenuItem.Name = "CECHIxxToolStripMenuItem"
        Me.CECHIxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHIxxToolStripMenuItem.Text = "CECHIxx ✓"
        '
        'CECHJxxToolStripMenuItem
        '
        Me.CECHJxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHJxxToolStripMenuItem.Name = "CECHJxxToolStripMenuItem"
        Me.CECHJxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHJxxToolStripMenuItem.Text = "CECHJxx ✓"
        '
        'CECHKxxToolStripMenuItem
        '
        Me.CECHKxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHKxxToolStripMenuItem.Name = "CECHKxxToolStripMenuItem"
        Me.CECHKxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHKxxToolStripMenuItem.Text = "CECHKxx ✓"
        '
        'CECHLxxToolStripMenuItem
        '
        Me.CECHLxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHLxxToolStripMenuItem.Name = "CECHLxxToolStripMenuItem"
        Me.CECHLxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHLxxToolStripMenuItem.Text = "CECHLxx ✓"
        '
        'CECHMxxToolStripMenuItem
        '
        Me.CECHMxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHMxxToolStripMenuItem.Name = "CECHMxxToolStripMenuItem"
        Me.CECHMxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHMxxToolStripMenuItem.Text = "CECHMxx ✓"
        '
        'CECHNxxToolStripMenuItem
        '
        Me.CECHNxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHNxxToolStripMenuItem.Name = "CECHNxxToolStripMenuItem"
        Me.CECHNxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHNxxToolStripMenuItem.Text = "CECHNxx ✓"
        '
        'CECHOxxToolStripMenuItem
        '
        Me.CECHOxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHOxxToolStripMenuItem.Name = "CECHOxxToolStripMenuItem"
        Me.CECHOxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHOxxToolStripMenuItem.Text = "CECHOxx ✓"
        '
        'CECHPxxToolStripMenuItem
        '
        Me.CECHPxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHPxxToolStripMenuItem.Name = "CECHPxxToolStripMenuItem"
        Me.CECHPxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHPxxToolStripMenuItem.Text = "CECHPxx ✓"
        '
        'CECHQxxToolStripMenuItem
        '
        Me.CECHQxxToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECHQxxToolStripMenuItem.Name = "CECHQxxToolStripMenuItem"
        Me.CECHQxxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECHQxxToolStripMenuItem.Text = "CECHQxx ✓"
        '
        'PS3Slim2000SeriesToolStripMenuItem
        '
        Me.PS3Slim2000SeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CECH20xxAToolStripMenuItem, Me.CECH20xxBToolStripMenuItem, Me.CECH21xxAToolStripMenuItem, Me.CECH21xxBToolStripMenuItem, Me.CECH25xxAToolStripMenuItem, Me.CECH25xxBToolStripMenuItem, Me.CECH25xxAToolStripMenuItem1, Me.CECH25xxBToolStripMenuItem1, Me.CECH25xxAToolStripMenuItem2, Me.CECH25xxBToolStripMenuItem2, Me.CECH25xxAToolStripMenuItem3, Me.CECH25xxBToolStripMenuItem3, Me.CECH25xxAToolStripMenuItem4, Me.CECH25xxBToolStripMenuItem4, Me.CECH25xxAToolStripMenuItem5, Me.CECH25xxBToolStripMenuItem5})
        Me.PS3Slim2000SeriesToolStripMenuItem.Name = "PS3Slim2000SeriesToolStripMenuItem"
        Me.PS3Slim2000SeriesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PS3Slim2000SeriesToolStripMenuItem.Text = "PS3 Slim (2000 series)"
        '
        'CECH20xxAToolStripMenuItem
        '
        Me.CECH20xxAToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECH20xxAToolStripMenuItem.Name = "CECH20xxAToolStripMenuItem"
        Me.CECH20xxAToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CECH20xxAToolStripMenuItem.Text = "CECH-20xxA ✓"
        '
        'CECH20xxBToolStripMenuItem
        '
        Me.CECH20xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECH20xxBToolStripMenuItem.Name = "CECH20xxBToolStripMenuItem"
        Me.CECH20xxBToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CECH20xxBToolStripMenuItem.Text = "CECH-20xxB ✓"
        '
        'CECH21xxAToolStripMenuItem
        '
        Me.CECH21xxAToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CECH21xxAToolStripMenuItem.Name = "CECH21xxAToolStripMenuItem"
        Me.CECH21xxAToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CECH21xxAToolStripMenuItem.Text = "CECH-21xxA  ✓x"
        '
        'CECH21xxBToolStripMenuItem
        '
        Me.CECH21xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECH21xxBToolStripMenuItem.Name = "CECH21xxBToolStripMenuItem"
        Me.CECH21xxBToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CECH21xxBToolStripMenuItem.Text = "CECH-21xxB ✓"
        '
        'CECH25xxAToolStripMenuItem
        '
        Me.CECH25xxAToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECH25xxAToolStripMenuItem.Name = "CECH25xxAToolStripMenuItem"
        Me.CECH25xxAToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxAToolStripMenuItem.Text = "CECH-25xxA ✓"
        '
        'CECH25xxBToolStripMenuItem
        '
        Me.CECH25xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.CECH25xxBToolStripMenuItem.Name = "CECH25xxBToolStripMenuItem"
        Me.CECH25xxBToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxBToolStripMenuItem.Text = "CECH-25xxB ✓"
        '
        'CECH25xxAToolStripMenuItem1
        '
        Me.CECH25xxAToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.CECH25xxAToolStripMenuItem1.Name = "CECH25xxAToolStripMenuItem1"
        Me.CECH25xxAToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxAToolStripMenuItem1.Text = "CECH-25xxA ✓"
        '
        'CECH25xxBToolStripMenuItem1
        '
        Me.CECH25xxBToolStripMenuItem1.ForeColor = System.Drawing.Color.Green
        Me.CECH25xxBToolStripMenuItem1.Name = "CECH25xxBToolStripMenuItem1"
        Me.CECH25xxBToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxBToolStripMenuItem1.Text = "CECH-25xxB ✓"
        '
        'CECH25xxAToolStripMenuItem2
        '
        Me.CECH25xxAToolStripMenuItem2.ForeColor = System.Drawing.Color.Green
        Me.CECH25xxAToolStripMenuItem2.Name = "CECH25xxAToolStripMenuItem2"
        Me.CECH25xxAToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxAToolStripMenuItem2.Text = "CECH-25xxA ✓"
        '
        'CECH25xxBToolStripMenuItem2
        '
        Me.CECH25xxBToolStripMenuItem2.ForeColor = System.Drawing.Color.Green
        Me.CECH25xxBToolStripMenuItem2.Name = "CECH25xxBToolStripMenuItem2"
        Me.CECH25xxBToolStripMenuItem2.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxBToolStripMenuItem2.Text = "CECH-25xxB ✓"
        '
        'CECH25xxAToolStripMenuItem3
        '
        Me.CECH25xxAToolStripMenuItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CECH25xxAToolStripMenuItem3.Name = "CECH25xxAToolStripMenuItem3"
        Me.CECH25xxAToolStripMenuItem3.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxAToolStripMenuItem3.Text = "CECH-25xxA ✓x"
        '
        'CECH25xxBToolStripMenuItem3
        '
        Me.CECH25xxBToolStripMenuItem3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CECH25xxBToolStripMenuItem3.Name = "CECH25xxBToolStripMenuItem3"
        Me.CECH25xxBToolStripMenuItem3.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxBToolStripMenuItem3.Text = "CECH-25xxB ✓x"
        '
        'CECH25xxAToolStripMenuItem4
        '
        Me.CECH25xxAToolStripMenuItem4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CECH25xxAToolStripMenuItem4.Name = "CECH25xxAToolStripMenuItem4"
        Me.CECH25xxAToolStripMenuItem4.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxAToolStripMenuItem4.Text = "CECH-25xxA ✓x"
        '
        'CECH25xxBToolStripMenuItem4
        '
        Me.CECH25xxBToolStripMenuItem4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CECH25xxBToolStripMenuItem4.Name = "CECH25xxBToolStripMenuItem4"
        Me.CECH25xxBToolStripMenuItem4.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxBToolStripMenuItem4.Text = "CECH-25xxB ✓x"
        '
        'CECH25xxAToolStripMenuItem5
        '
        Me.CECH25xxAToolStripMenuItem5.ForeColor = System.Drawing.Color.Red
        Me.CECH25xxAToolStripMenuItem5.Name = "CECH25xxAToolStripMenuItem5"
        Me.CECH25xxAToolStripMenuItem5.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxAToolStripMenuItem5.Text = "CECH-25xxA x"
        '
        'CECH25xxBToolStripMenuItem5
        '
        Me.CECH25xxBToolStripMenuItem5.ForeColor = System.Drawing.Color.Red
        Me.CECH25xxBToolStripMenuItem5.Name = "CECH25xxBToolStripMenuItem5"
        Me.CECH25xxBToolStripMenuItem5.Size = New System.Drawing.Size(160, 22)
        Me.CECH25xxBToolStripMenuItem5.Text = "CECH-25xxB x"
        '
        'PS3Slim3000SeriesToolStripMenuItem
        '
        Me.PS3Slim3000SeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CECH30xxAToolStripMenuItem, Me.CECH30xxBToolStripMenuItem})
        Me.PS3Slim3000SeriesToolStripMenuItem.Name = "PS3Slim3000SeriesToolStripMenuItem"
        Me.PS3Slim3000SeriesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PS3Slim3000SeriesToolStripMenuItem.Text = "PS3 Slim (3000 series)"
        '
        'CECH30xxAToolStripMenuItem
        '
        Me.CECH30xxAToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH30xxAToolStripMenuItem.Name = "CECH30xxAToolStripMenuItem"
        Me.CECH30xxAToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH30xxAToolStripMenuItem.Text = "CECH-30xxA x"
        '
        'CECH30xxBToolStripMenuItem
        '
        Me.CECH30xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH30xxBToolStripMenuItem.Name = "CECH30xxBToolStripMenuItem"
        Me.CECH30xxBToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH30xxBToolStripMenuItem.Text = "CECH-30xxB x"
        '
        'PS3SuperSlim4000SeriesToolStripMenuItem
        '
        Me.PS3SuperSlim4000SeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CECH40xxAToolStripMenuItem, Me.CECH40xxBToolStripMenuItem, Me.CECH40xxCToolStripMenuItem, Me.CECH42xxAToolStripMenuItem, Me.CECH42xxBToolStripMenuItem, Me.CECH42xxCToolStripMenuItem, Me.CECH42xxAToolStripMenuItem1, Me.CECH42xxBToolStripMenuItem1, Me.CECH42xxCToolStripMenuItem1, Me.CECH43xxAToolStripMenuItem, Me.CECH43xxBToolStripMenuItem, Me.CECH43xxCToolStripMenuItem})
        Me.PS3SuperSlim4000SeriesToolStripMenuItem.Name = "PS3SuperSlim4000SeriesToolStripMenuItem"
        Me.PS3SuperSlim4000SeriesToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.PS3SuperSlim4000SeriesToolStripMenuItem.Text = "PS3 SuperSlim (4000 series)"
        '
        'CECH40xxAToolStripMenuItem
        '
        Me.CECH40xxAToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH40xxAToolStripMenuItem.Name = "CECH40xxAToolStripMenuItem"
        Me.CECH40xxAToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH40xxAToolStripMenuItem.Text = "CECH-40xxA x"
        '
        'CECH40xxBToolStripMenuItem
        '
        Me.CECH40xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH40xxBToolStripMenuItem.Name = "CECH40xxBToolStripMenuItem"
        Me.CECH40xxBToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH40xxBToolStripMenuItem.Text = "CECH-40xxB x"
        '
        'CECH40xxCToolStripMenuItem
        '
        Me.CECH40xxCToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH40xxCToolStripMenuItem.Name = "CECH40xxCToolStripMenuItem"
        Me.CECH40xxCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH40xxCToolStripMenuItem.Text = "CECH-40xxC x"
        '
        'CECH42xxAToolStripMenuItem
        '
        Me.CECH42xxAToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH42xxAToolStripMenuItem.Name = "CECH42xxAToolStripMenuItem"
        Me.CECH42xxAToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH42xxAToolStripMenuItem.Text = "CECH-42xxA x"
        '
        'CECH42xxBToolStripMenuItem
        '
        Me.CECH42xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH42xxBToolStripMenuItem.Name = "CECH42xxBToolStripMenuItem"
        Me.CECH42xxBToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH42xxBToolStripMenuItem.Text = "CECH-42xxB x"
        '
        'CECH42xxCToolStripMenuItem
        '
        Me.CECH42xxCToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH42xxCToolStripMenuItem.Name = "CECH42xxCToolStripMenuItem"
        Me.CECH42xxCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH42xxCToolStripMenuItem.Text = "CECH-42xxC x"
        '
        'CECH42xxAToolStripMenuItem1
        '
        Me.CECH42xxAToolStripMenuItem1.ForeColor = System.Drawing.Color.Red
        Me.CECH42xxAToolStripMenuItem1.Name = "CECH42xxAToolStripMenuItem1"
        Me.CECH42xxAToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CECH42xxAToolStripMenuItem1.Text = "CECH-42xxA x"
        '
        'CECH42xxBToolStripMenuItem1
        '
        Me.CECH42xxBToolStripMenuItem1.ForeColor = System.Drawing.Color.Red
        Me.CECH42xxBToolStripMenuItem1.Name = "CECH42xxBToolStripMenuItem1"
        Me.CECH42xxBToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CECH42xxBToolStripMenuItem1.Text = "CECH-42xxB x"
        '
        'CECH42xxCToolStripMenuItem1
        '
        Me.CECH42xxCToolStripMenuItem1.ForeColor = System.Drawing.Color.Red
        Me.CECH42xxCToolStripMenuItem1.Name = "CECH42xxCToolStripMenuItem1"
        Me.CECH42xxCToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CECH42xxCToolStripMenuItem1.Text = "CECH-42xxC x"
        '
        'CECH43xxAToolStripMenuItem
        '
        Me.CECH43xxAToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH43xxAToolStripMenuItem.Name = "CECH43xxAToolStripMenuItem"
        Me.CECH43xxAToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH43xxAToolStripMenuItem.Text = "CECH-43xxA x"
        '
        'CECH43xxBToolStripMenuItem
        '
        Me.CECH43xxBToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH43xxBToolStripMenuItem.Name = "CECH43xxBToolStripMenuItem"
        Me.CECH43xxBToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH43xxBToolStripMenuItem.Text = "CECH-43xxB x"
        '
        'CECH43xxCToolStripMenuItem
        '
        Me.CECH43xxCToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.CECH43xxCToolStripMenuItem.Name = "CECH43xxCToolStripMenuItem"
        Me.CECH43xxCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CECH43xxCToolStripMenuItem.Text = "CECH-43xxC x"
        '
        'MinVerChkToolStripMenuItem
        '
        Me.MinVerChkToolStripMenuItem.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MinVerChkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExtractToMyFolderToolStripMenuItem, Me.InformationMinVerChkToolStripMenuItem})
        Me.MinVerChkToolStripMenuItem.Name = "MinVerChkToolStripMenuItem"
        Me.MinVerChkToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MinVerChkToolStripMenuItem.Text = "MinVerChk"
        '
        'ExtractToMyFolderToolStripMenuItem
        '
        Me.ExtractToMyFolderToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ExtractToMyFolderToolStripMenuItem.Name = "ExtractToMyFolderToolStripMenuItem"
        Me.ExtractToMyFolderToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ExtractToMyFolderToolStripMenuItem.Text = "Extract"
        '
        'InformationMinVerChkToolStripMenuItem
        '
        Me.InformationMinVerChkToolStripMenuItem.Name = "InformationMinVerChkToolStripMenuItem"
        Me.InformationMinVerChkToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.InformationMinVerChkToolStripMenuItem.Text = "Information MinVerChk"
        '
        'E3FlasherToolStripMenuItem
        '
        Me.E3FlasherToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErrorCodesToolStripMenuItem, Me.UpdatebinToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.E3FlasherToolStripMenuItem.Name = "E3FlasherToolStripMenuItem"
        Me.E3FlasherToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.E3FlasherToolStripMenuItem.Text = "E3 Flasher"
        '
        'ErrorCodesToolStripMenuItem
        '
        Me.ErrorCodesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ErrorCodesToolStripMenuItem.Name = "ErrorCodesToolStripMenuItem"
        Me.ErrorCodesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ErrorCodesToolStripMenuItem.Text = "Error codes"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "01000000"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem3.Text = "01000100"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem4.Text = "01001000"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem5.Text = "01001100"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem6.Text = "10000100"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem7.Text = "10000101"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem8.Text = "10000110"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem9.Text = "10000111"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem10.Text = "10001100"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem11.Text = "10001101"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem12.Text = "10001110"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem13.Text = "10001111"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem14.Text = "11000000"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem15.Text = "11000010"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem16.Text = "11000100"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem17.Text = "11001000"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem18.Text = "11001100"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem19.Text = "11001111"
        '
        'UpdatebinToolStripMenuItem
        '
        Me.UpdatebinToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExtractToolStripMenuItem})
        Me.UpdatebinToolStripMenuItem.Name = "UpdatebinToolStripMenuItem"
        Me.UpdatebinToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UpdatebinToolStripMenuItem.Text = "Update.bin"
        '
        'ExtractToolStripMenuItem
        '
        Me.ExtractToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ExtractToolStripMenuItem.Name = "ExtractToolStripMenuItem"
        Me.ExtractToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExtractToolStripMenuItem.Text = "Extract"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(384, 236)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Model Checker by privevia"
        Me.TransparencyKey = System.Drawing.Color.Red
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SelectYourPS3VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PS3FatAlphaSeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PS3Slim2000SeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PS3Slim3000SeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PS3SuperSlim4000SeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHAxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHBxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHCxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHDxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHExxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHFxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHGxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHHxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHIxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHJxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHKxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHLxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHMxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHNxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHOxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHPxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECHQxxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH20xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH20xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH21xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH21xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxAToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxBToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxAToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxBToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxAToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxBToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxAToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxBToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxAToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH25xxBToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH30xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH30xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH40xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH40xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH40xxCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH42xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH42xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH42xxCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH42xxAToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH42xxBToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH42xxCToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH43xxAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH43xxBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CECH43xxCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MinVerChkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtractToMyFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationMinVerChkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents E3FlasherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatebinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtractToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
