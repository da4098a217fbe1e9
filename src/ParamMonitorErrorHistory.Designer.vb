Partial Class ParamMonitorErrorHistory
    Inherits ND30Cfg.C_ParamPage

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents BN_Aktualisieren As System.Windows.Forms.Button
    Friend WithEvents LV_History As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LB_ErrorCnt As System.Windows.Forms.Label
    Friend WithEvents L_Fehleranzahl As System.Windows.Forms.Label
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents BN_ExpHTML As System.Windows.Forms.Button
    Friend WithEvents MyToolTip As System.Windows.Forms.ToolTip

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamMonitorErrorHistory))
        Me.BN_Aktualisieren = New System.Windows.Forms.Button()
        Me.LV_History = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.L_Fehleranzahl = New System.Windows.Forms.Label()
        Me.LB_ErrorCnt = New System.Windows.Forms.Label()
        Me.LB_PageName = New System.Windows.Forms.Label()
        Me.BN_ExpHTML = New System.Windows.Forms.Button()
        Me.MyToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'BN_Aktualisieren
        '
        Me.BN_Aktualisieren.AccessibleDescription = CType(resources.GetObject("BN_Aktualisieren.AccessibleDescription"), String)
        Me.BN_Aktualisieren.AccessibleName = CType(resources.GetObject("BN_Aktualisieren.AccessibleName"), String)
        Me.BN_Aktualisieren.Anchor = CType(resources.GetObject("BN_Aktualisieren.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_Aktualisieren.BackgroundImage = CType(resources.GetObject("BN_Aktualisieren.BackgroundImage"), System.Drawing.Image)
        Me.BN_Aktualisieren.Dock = CType(resources.GetObject("BN_Aktualisieren.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_Aktualisieren.Enabled = CType(resources.GetObject("BN_Aktualisieren.Enabled"), Boolean)
        Me.BN_Aktualisieren.FlatStyle = CType(resources.GetObject("BN_Aktualisieren.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_Aktualisieren.Font = CType(resources.GetObject("BN_Aktualisieren.Font"), System.Drawing.Font)
        Me.BN_Aktualisieren.Image = CType(resources.GetObject("BN_Aktualisieren.Image"), System.Drawing.Image)
        Me.BN_Aktualisieren.ImageAlign = CType(resources.GetObject("BN_Aktualisieren.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_Aktualisieren.ImageIndex = CType(resources.GetObject("BN_Aktualisieren.ImageIndex"), Integer)
        Me.BN_Aktualisieren.ImeMode = CType(resources.GetObject("BN_Aktualisieren.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_Aktualisieren.Location = CType(resources.GetObject("BN_Aktualisieren.Location"), System.Drawing.Point)
        Me.BN_Aktualisieren.Name = "BN_Aktualisieren"
        Me.BN_Aktualisieren.RightToLeft = CType(resources.GetObject("BN_Aktualisieren.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_Aktualisieren.Size = CType(resources.GetObject("BN_Aktualisieren.Size"), System.Drawing.Size)
        Me.BN_Aktualisieren.TabIndex = CType(resources.GetObject("BN_Aktualisieren.TabIndex"), Integer)
        Me.BN_Aktualisieren.Text = resources.GetString("BN_Aktualisieren.Text")
        Me.BN_Aktualisieren.TextAlign = CType(resources.GetObject("BN_Aktualisieren.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.BN_Aktualisieren, resources.GetString("BN_Aktualisieren.ToolTip"))
        Me.BN_Aktualisieren.Visible = CType(resources.GetObject("BN_Aktualisieren.Visible"), Boolean)
        '
        'LV_History
        '
        Me.LV_History.AccessibleDescription = CType(resources.GetObject("LV_History.AccessibleDescription"), String)
        Me.LV_History.AccessibleName = CType(resources.GetObject("LV_History.AccessibleName"), String)
        Me.LV_History.Alignment = CType(resources.GetObject("LV_History.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.LV_History.Anchor = CType(resources.GetObject("LV_History.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LV_History.AutoArrange = False
        Me.LV_History.BackgroundImage = CType(resources.GetObject("LV_History.BackgroundImage"), System.Drawing.Image)
        Me.LV_History.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LV_History.Dock = CType(resources.GetObject("LV_History.Dock"), System.Windows.Forms.DockStyle)
        Me.LV_History.Enabled = CType(resources.GetObject("LV_History.Enabled"), Boolean)
        Me.LV_History.Font = CType(resources.GetObject("LV_History.Font"), System.Drawing.Font)
        Me.LV_History.FullRowSelect = True
        Me.LV_History.GridLines = True
        Me.LV_History.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LV_History.ImeMode = CType(resources.GetObject("LV_History.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LV_History.LabelWrap = CType(resources.GetObject("LV_History.LabelWrap"), Boolean)
        Me.LV_History.Location = CType(resources.GetObject("LV_History.Location"), System.Drawing.Point)
        Me.LV_History.MultiSelect = False
        Me.LV_History.Name = "LV_History"
        Me.LV_History.RightToLeft = CType(resources.GetObject("LV_History.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LV_History.Size = CType(resources.GetObject("LV_History.Size"), System.Drawing.Size)
        Me.LV_History.TabIndex = CType(resources.GetObject("LV_History.TabIndex"), Integer)
        Me.LV_History.Text = resources.GetString("LV_History.Text")
        Me.MyToolTip.SetToolTip(Me.LV_History, resources.GetString("LV_History.ToolTip"))
        Me.LV_History.View = System.Windows.Forms.View.Details
        Me.LV_History.Visible = CType(resources.GetObject("LV_History.Visible"), Boolean)
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = resources.GetString("ColumnHeader4.Text")
        Me.ColumnHeader4.TextAlign = CType(resources.GetObject("ColumnHeader4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader4.Width = CType(resources.GetObject("ColumnHeader4.Width"), Integer)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
        Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'L_Fehleranzahl
        '
        Me.L_Fehleranzahl.AccessibleDescription = CType(resources.GetObject("L_Fehleranzahl.AccessibleDescription"), String)
        Me.L_Fehleranzahl.AccessibleName = CType(resources.GetObject("L_Fehleranzahl.AccessibleName"), String)
        Me.L_Fehleranzahl.Anchor = CType(resources.GetObject("L_Fehleranzahl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.L_Fehleranzahl.AutoSize = CType(resources.GetObject("L_Fehleranzahl.AutoSize"), Boolean)
        Me.L_Fehleranzahl.Dock = CType(resources.GetObject("L_Fehleranzahl.Dock"), System.Windows.Forms.DockStyle)
        Me.L_Fehleranzahl.Enabled = CType(resources.GetObject("L_Fehleranzahl.Enabled"), Boolean)
        Me.L_Fehleranzahl.Font = CType(resources.GetObject("L_Fehleranzahl.Font"), System.Drawing.Font)
        Me.L_Fehleranzahl.Image = CType(resources.GetObject("L_Fehleranzahl.Image"), System.Drawing.Image)
        Me.L_Fehleranzahl.ImageAlign = CType(resources.GetObject("L_Fehleranzahl.ImageAlign"), System.Drawing.ContentAlignment)
        Me.L_Fehleranzahl.ImageIndex = CType(resources.GetObject("L_Fehleranzahl.ImageIndex"), Integer)
        Me.L_Fehleranzahl.ImeMode = CType(resources.GetObject("L_Fehleranzahl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.L_Fehleranzahl.Location = CType(resources.GetObject("L_Fehleranzahl.Location"), System.Drawing.Point)
        Me.L_Fehleranzahl.Name = "L_Fehleranzahl"
        Me.L_Fehleranzahl.RightToLeft = CType(resources.GetObject("L_Fehleranzahl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.L_Fehleranzahl.Size = CType(resources.GetObject("L_Fehleranzahl.Size"), System.Drawing.Size)
        Me.L_Fehleranzahl.TabIndex = CType(resources.GetObject("L_Fehleranzahl.TabIndex"), Integer)
        Me.L_Fehleranzahl.Text = resources.GetString("L_Fehleranzahl.Text")
        Me.L_Fehleranzahl.TextAlign = CType(resources.GetObject("L_Fehleranzahl.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.L_Fehleranzahl, resources.GetString("L_Fehleranzahl.ToolTip"))
        Me.L_Fehleranzahl.Visible = CType(resources.GetObject("L_Fehleranzahl.Visible"), Boolean)
        '
        'LB_ErrorCnt
        '
        Me.LB_ErrorCnt.AccessibleDescription = CType(resources.GetObject("LB_ErrorCnt.AccessibleDescription"), String)
        Me.LB_ErrorCnt.AccessibleName = CType(resources.GetObject("LB_ErrorCnt.AccessibleName"), String)
        Me.LB_ErrorCnt.Anchor = CType(resources.GetObject("LB_ErrorCnt.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_ErrorCnt.AutoSize = CType(resources.GetObject("LB_ErrorCnt.AutoSize"), Boolean)
        Me.LB_ErrorCnt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LB_ErrorCnt.Dock = CType(resources.GetObject("LB_ErrorCnt.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_ErrorCnt.Enabled = CType(resources.GetObject("LB_ErrorCnt.Enabled"), Boolean)
        Me.LB_ErrorCnt.Font = CType(resources.GetObject("LB_ErrorCnt.Font"), System.Drawing.Font)
        Me.LB_ErrorCnt.Image = CType(resources.GetObject("LB_ErrorCnt.Image"), System.Drawing.Image)
        Me.LB_ErrorCnt.ImageAlign = CType(resources.GetObject("LB_ErrorCnt.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_ErrorCnt.ImageIndex = CType(resources.GetObject("LB_ErrorCnt.ImageIndex"), Integer)
        Me.LB_ErrorCnt.ImeMode = CType(resources.GetObject("LB_ErrorCnt.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_ErrorCnt.Location = CType(resources.GetObject("LB_ErrorCnt.Location"), System.Drawing.Point)
        Me.LB_ErrorCnt.Name = "LB_ErrorCnt"
        Me.LB_ErrorCnt.RightToLeft = CType(resources.GetObject("LB_ErrorCnt.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_ErrorCnt.Size = CType(resources.GetObject("LB_ErrorCnt.Size"), System.Drawing.Size)
        Me.LB_ErrorCnt.TabIndex = CType(resources.GetObject("LB_ErrorCnt.TabIndex"), Integer)
        Me.LB_ErrorCnt.Text = resources.GetString("LB_ErrorCnt.Text")
        Me.LB_ErrorCnt.TextAlign = CType(resources.GetObject("LB_ErrorCnt.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_ErrorCnt, resources.GetString("LB_ErrorCnt.ToolTip"))
        Me.LB_ErrorCnt.Visible = CType(resources.GetObject("LB_ErrorCnt.Visible"), Boolean)
        '
        'LB_PageName
        '
        Me.LB_PageName.AccessibleDescription = CType(resources.GetObject("LB_PageName.AccessibleDescription"), String)
        Me.LB_PageName.AccessibleName = CType(resources.GetObject("LB_PageName.AccessibleName"), String)
        Me.LB_PageName.Anchor = CType(resources.GetObject("LB_PageName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LB_PageName.AutoSize = CType(resources.GetObject("LB_PageName.AutoSize"), Boolean)
        Me.LB_PageName.Dock = CType(resources.GetObject("LB_PageName.Dock"), System.Windows.Forms.DockStyle)
        Me.LB_PageName.Enabled = CType(resources.GetObject("LB_PageName.Enabled"), Boolean)
        Me.LB_PageName.Font = CType(resources.GetObject("LB_PageName.Font"), System.Drawing.Font)
        Me.LB_PageName.Image = CType(resources.GetObject("LB_PageName.Image"), System.Drawing.Image)
        Me.LB_PageName.ImageAlign = CType(resources.GetObject("LB_PageName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LB_PageName.ImageIndex = CType(resources.GetObject("LB_PageName.ImageIndex"), Integer)
        Me.LB_PageName.ImeMode = CType(resources.GetObject("LB_PageName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LB_PageName.Location = CType(resources.GetObject("LB_PageName.Location"), System.Drawing.Point)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.RightToLeft = CType(resources.GetObject("LB_PageName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LB_PageName.Size = CType(resources.GetObject("LB_PageName.Size"), System.Drawing.Size)
        Me.LB_PageName.TabIndex = CType(resources.GetObject("LB_PageName.TabIndex"), Integer)
        Me.LB_PageName.Text = resources.GetString("LB_PageName.Text")
        Me.LB_PageName.TextAlign = CType(resources.GetObject("LB_PageName.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.LB_PageName, resources.GetString("LB_PageName.ToolTip"))
        Me.LB_PageName.Visible = CType(resources.GetObject("LB_PageName.Visible"), Boolean)
        '
        'BN_ExpHTML
        '
        Me.BN_ExpHTML.AccessibleDescription = CType(resources.GetObject("BN_ExpHTML.AccessibleDescription"), String)
        Me.BN_ExpHTML.AccessibleName = CType(resources.GetObject("BN_ExpHTML.AccessibleName"), String)
        Me.BN_ExpHTML.Anchor = CType(resources.GetObject("BN_ExpHTML.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BN_ExpHTML.BackgroundImage = CType(resources.GetObject("BN_ExpHTML.BackgroundImage"), System.Drawing.Image)
        Me.BN_ExpHTML.Dock = CType(resources.GetObject("BN_ExpHTML.Dock"), System.Windows.Forms.DockStyle)
        Me.BN_ExpHTML.Enabled = CType(resources.GetObject("BN_ExpHTML.Enabled"), Boolean)
        Me.BN_ExpHTML.FlatStyle = CType(resources.GetObject("BN_ExpHTML.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BN_ExpHTML.Font = CType(resources.GetObject("BN_ExpHTML.Font"), System.Drawing.Font)
        Me.BN_ExpHTML.Image = CType(resources.GetObject("BN_ExpHTML.Image"), System.Drawing.Image)
        Me.BN_ExpHTML.ImageAlign = CType(resources.GetObject("BN_ExpHTML.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BN_ExpHTML.ImageIndex = CType(resources.GetObject("BN_ExpHTML.ImageIndex"), Integer)
        Me.BN_ExpHTML.ImeMode = CType(resources.GetObject("BN_ExpHTML.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BN_ExpHTML.Location = CType(resources.GetObject("BN_ExpHTML.Location"), System.Drawing.Point)
        Me.BN_ExpHTML.Name = "BN_ExpHTML"
        Me.BN_ExpHTML.RightToLeft = CType(resources.GetObject("BN_ExpHTML.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BN_ExpHTML.Size = CType(resources.GetObject("BN_ExpHTML.Size"), System.Drawing.Size)
        Me.BN_ExpHTML.TabIndex = CType(resources.GetObject("BN_ExpHTML.TabIndex"), Integer)
        Me.BN_ExpHTML.Text = resources.GetString("BN_ExpHTML.Text")
        Me.BN_ExpHTML.TextAlign = CType(resources.GetObject("BN_ExpHTML.TextAlign"), System.Drawing.ContentAlignment)
        Me.MyToolTip.SetToolTip(Me.BN_ExpHTML, resources.GetString("BN_ExpHTML.ToolTip"))
        Me.BN_ExpHTML.Visible = CType(resources.GetObject("BN_ExpHTML.Visible"), Boolean)
        '
        'ParamFehlerhistorie
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BN_ExpHTML, Me.LB_PageName, Me.LB_ErrorCnt, Me.L_Fehleranzahl, Me.LV_History, Me.BN_Aktualisieren})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamFehlerhistorie"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.MyToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
