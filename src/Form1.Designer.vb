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
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StreamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BloombergGlobalNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkyNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CNAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlJazeeraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NASAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhistlerOlympicPlazaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrystalCoveBeachResortTofinoBCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CentralMemorialParkCalgaryAlbertaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SouthDevonRailwayUKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KohSamuiThailandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimesSquareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JacksonHoleWyomingUSAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LongBeachTofinoBCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpWebpageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(-5, -60)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(426, 312)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.StreamToolStripMenuItem, Me.WorldToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(400, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'StreamToolStripMenuItem
        '
        Me.StreamToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABCToolStripMenuItem, Me.BloombergGlobalNewsToolStripMenuItem, Me.SkyNewsToolStripMenuItem, Me.DWToolStripMenuItem, Me.CNAToolStripMenuItem, Me.AlJazeeraToolStripMenuItem, Me.RTToolStripMenuItem, Me.NASAToolStripMenuItem})
        Me.StreamToolStripMenuItem.Name = "StreamToolStripMenuItem"
        Me.StreamToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.StreamToolStripMenuItem.Text = "Stream"
        '
        'ABCToolStripMenuItem
        '
        Me.ABCToolStripMenuItem.Name = "ABCToolStripMenuItem"
        Me.ABCToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ABCToolStripMenuItem.Text = "ABC"
        '
        'BloombergGlobalNewsToolStripMenuItem
        '
        Me.BloombergGlobalNewsToolStripMenuItem.Name = "BloombergGlobalNewsToolStripMenuItem"
        Me.BloombergGlobalNewsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BloombergGlobalNewsToolStripMenuItem.Text = "Bloomberg Global News"
        '
        'SkyNewsToolStripMenuItem
        '
        Me.SkyNewsToolStripMenuItem.Name = "SkyNewsToolStripMenuItem"
        Me.SkyNewsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SkyNewsToolStripMenuItem.Text = "Sky News"
        '
        'DWToolStripMenuItem
        '
        Me.DWToolStripMenuItem.Name = "DWToolStripMenuItem"
        Me.DWToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DWToolStripMenuItem.Text = "DW"
        '
        'CNAToolStripMenuItem
        '
        Me.CNAToolStripMenuItem.Name = "CNAToolStripMenuItem"
        Me.CNAToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CNAToolStripMenuItem.Text = "CNA"
        '
        'AlJazeeraToolStripMenuItem
        '
        Me.AlJazeeraToolStripMenuItem.Name = "AlJazeeraToolStripMenuItem"
        Me.AlJazeeraToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.AlJazeeraToolStripMenuItem.Text = "Al Jazeera"
        '
        'RTToolStripMenuItem
        '
        Me.RTToolStripMenuItem.Name = "RTToolStripMenuItem"
        Me.RTToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.RTToolStripMenuItem.Text = "RT"
        '
        'NASAToolStripMenuItem
        '
        Me.NASAToolStripMenuItem.Name = "NASAToolStripMenuItem"
        Me.NASAToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.NASAToolStripMenuItem.Text = "NASA"
        '
        'WorldToolStripMenuItem
        '
        Me.WorldToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhistlerOlympicPlazaToolStripMenuItem, Me.CrystalCoveBeachResortTofinoBCToolStripMenuItem, Me.CentralMemorialParkCalgaryAlbertaToolStripMenuItem, Me.SouthDevonRailwayUKToolStripMenuItem, Me.KohSamuiThailandToolStripMenuItem, Me.TimesSquareToolStripMenuItem, Me.JacksonHoleWyomingUSAToolStripMenuItem, Me.LongBeachTofinoBCToolStripMenuItem})
        Me.WorldToolStripMenuItem.Name = "WorldToolStripMenuItem"
        Me.WorldToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.WorldToolStripMenuItem.Text = "World"
        '
        'WhistlerOlympicPlazaToolStripMenuItem
        '
        Me.WhistlerOlympicPlazaToolStripMenuItem.Name = "WhistlerOlympicPlazaToolStripMenuItem"
        Me.WhistlerOlympicPlazaToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.WhistlerOlympicPlazaToolStripMenuItem.Text = "Whistler Olympic Plaza, BC"
        '
        'CrystalCoveBeachResortTofinoBCToolStripMenuItem
        '
        Me.CrystalCoveBeachResortTofinoBCToolStripMenuItem.Name = "CrystalCoveBeachResortTofinoBCToolStripMenuItem"
        Me.CrystalCoveBeachResortTofinoBCToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.CrystalCoveBeachResortTofinoBCToolStripMenuItem.Text = "Crystal Cove Beach Resort, Tofino, B.C."
        '
        'CentralMemorialParkCalgaryAlbertaToolStripMenuItem
        '
        Me.CentralMemorialParkCalgaryAlbertaToolStripMenuItem.Name = "CentralMemorialParkCalgaryAlbertaToolStripMenuItem"
        Me.CentralMemorialParkCalgaryAlbertaToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.CentralMemorialParkCalgaryAlbertaToolStripMenuItem.Text = "Central Memorial Park, Calgary, Alberta"
        '
        'SouthDevonRailwayUKToolStripMenuItem
        '
        Me.SouthDevonRailwayUKToolStripMenuItem.Name = "SouthDevonRailwayUKToolStripMenuItem"
        Me.SouthDevonRailwayUKToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.SouthDevonRailwayUKToolStripMenuItem.Text = "South Devon Railway, UK"
        '
        'KohSamuiThailandToolStripMenuItem
        '
        Me.KohSamuiThailandToolStripMenuItem.Name = "KohSamuiThailandToolStripMenuItem"
        Me.KohSamuiThailandToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.KohSamuiThailandToolStripMenuItem.Text = "Koh Samui, Thailand"
        '
        'TimesSquareToolStripMenuItem
        '
        Me.TimesSquareToolStripMenuItem.Name = "TimesSquareToolStripMenuItem"
        Me.TimesSquareToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.TimesSquareToolStripMenuItem.Text = "Times Square, NY USA"
        '
        'JacksonHoleWyomingUSAToolStripMenuItem
        '
        Me.JacksonHoleWyomingUSAToolStripMenuItem.Name = "JacksonHoleWyomingUSAToolStripMenuItem"
        Me.JacksonHoleWyomingUSAToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.JacksonHoleWyomingUSAToolStripMenuItem.Text = "Jackson Hole Wyoming USA"
        '
        'LongBeachTofinoBCToolStripMenuItem
        '
        Me.LongBeachTofinoBCToolStripMenuItem.Name = "LongBeachTofinoBCToolStripMenuItem"
        Me.LongBeachTofinoBCToolStripMenuItem.Size = New System.Drawing.Size(282, 22)
        Me.LongBeachTofinoBCToolStripMenuItem.Text = "Long Beach, Tofino, B.C."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupToolStripMenuItem, Me.HelpWebpageToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SetupToolStripMenuItem.Text = "Setup"
        '
        'HelpWebpageToolStripMenuItem
        '
        Me.HelpWebpageToolStripMenuItem.Name = "HelpWebpageToolStripMenuItem"
        Me.HelpWebpageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelpWebpageToolStripMenuItem.Text = "Help Webpage"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 235)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Live - Dbl Click Menu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StreamToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ABCToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpWebpageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BloombergGlobalNewsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SkyNewsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WorldToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WhistlerOlympicPlazaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CrystalCoveBeachResortTofinoBCToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CentralMemorialParkCalgaryAlbertaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SouthDevonRailwayUKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KohSamuiThailandToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimesSquareToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JacksonHoleWyomingUSAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CNAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlJazeeraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NASAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LongBeachTofinoBCToolStripMenuItem As ToolStripMenuItem
End Class
