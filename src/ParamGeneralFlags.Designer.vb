Partial Class ParamGeneralFlags
    Inherits C_ParamPage

    'Das Formular überschreibt den Löschvorgang der Basisklasse zum Bereinigen der Komponentenliste.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents CB_MotorKabel As System.Windows.Forms.CheckBox
    Friend WithEvents CB_I2tFehler As System.Windows.Forms.CheckBox
    Friend WithEvents CB_SynchronParallel As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Monitor As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Parallel As System.Windows.Forms.GroupBox
    Friend WithEvents RB_SyncMaster As System.Windows.Forms.RadioButton
    Friend WithEvents RB_SyncSlave As System.Windows.Forms.RadioButton

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ParamGeneralFlags))
        Me.CB_MotorKabel = New System.Windows.Forms.CheckBox
        Me.CB_I2tFehler = New System.Windows.Forms.CheckBox
        Me.GB_Monitor = New System.Windows.Forms.GroupBox
        Me.GB_Parallel = New System.Windows.Forms.GroupBox
        Me.RB_SyncMaster = New System.Windows.Forms.RadioButton
        Me.CB_SynchronParallel = New System.Windows.Forms.CheckBox
        Me.RB_SyncSlave = New System.Windows.Forms.RadioButton
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.GB_Monitor.SuspendLayout()
        Me.GB_Parallel.SuspendLayout()
        Me.SuspendLayout()
        '
        'CB_MotorKabel
        '
        Me.CB_MotorKabel.AccessibleDescription = CStr(resources.GetObject("CB_MotorKabel.AccessibleDescription"))
        Me.CB_MotorKabel.AccessibleName = CStr(resources.GetObject("CB_MotorKabel.AccessibleName"))
        Me.CB_MotorKabel.Anchor = CType(resources.GetObject("CB_MotorKabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_MotorKabel.Appearance = CType(resources.GetObject("CB_MotorKabel.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_MotorKabel.BackgroundImage = CType(resources.GetObject("CB_MotorKabel.BackgroundImage"), System.Drawing.Image)
        Me.CB_MotorKabel.CheckAlign = CType(resources.GetObject("CB_MotorKabel.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_MotorKabel.Dock = CType(resources.GetObject("CB_MotorKabel.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_MotorKabel.Enabled = CType(resources.GetObject("CB_MotorKabel.Enabled"), Boolean)
        Me.CB_MotorKabel.FlatStyle = CType(resources.GetObject("CB_MotorKabel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_MotorKabel.Font = CType(resources.GetObject("CB_MotorKabel.Font"), System.Drawing.Font)
        Me.CB_MotorKabel.Image = CType(resources.GetObject("CB_MotorKabel.Image"), System.Drawing.Image)
        Me.CB_MotorKabel.ImageAlign = CType(resources.GetObject("CB_MotorKabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_MotorKabel.ImageIndex = CType(resources.GetObject("CB_MotorKabel.ImageIndex"), Integer)
        Me.CB_MotorKabel.ImeMode = CType(resources.GetObject("CB_MotorKabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_MotorKabel.Location = CType(resources.GetObject("CB_MotorKabel.Location"), System.Drawing.Point)
        Me.CB_MotorKabel.Name = "CB_MotorKabel"
        Me.CB_MotorKabel.RightToLeft = CType(resources.GetObject("CB_MotorKabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_MotorKabel.Size = CType(resources.GetObject("CB_MotorKabel.Size"), System.Drawing.Size)
        Me.CB_MotorKabel.TabIndex = CType(resources.GetObject("CB_MotorKabel.TabIndex"), Integer)
        Me.CB_MotorKabel.Text = resources.GetString("CB_MotorKabel.Text")
        Me.CB_MotorKabel.TextAlign = CType(resources.GetObject("CB_MotorKabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_MotorKabel.Visible = CType(resources.GetObject("CB_MotorKabel.Visible"), Boolean)
        '
        'CB_I2tFehler
        '
        Me.CB_I2tFehler.AccessibleDescription = CStr(resources.GetObject("CB_I2tFehler.AccessibleDescription"))
        Me.CB_I2tFehler.AccessibleName = CStr(resources.GetObject("CB_I2tFehler.AccessibleName"))
        Me.CB_I2tFehler.Anchor = CType(resources.GetObject("CB_I2tFehler.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_I2tFehler.Appearance = CType(resources.GetObject("CB_I2tFehler.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_I2tFehler.BackgroundImage = CType(resources.GetObject("CB_I2tFehler.BackgroundImage"), System.Drawing.Image)
        Me.CB_I2tFehler.CheckAlign = CType(resources.GetObject("CB_I2tFehler.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_I2tFehler.Dock = CType(resources.GetObject("CB_I2tFehler.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_I2tFehler.Enabled = CType(resources.GetObject("CB_I2tFehler.Enabled"), Boolean)
        Me.CB_I2tFehler.FlatStyle = CType(resources.GetObject("CB_I2tFehler.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_I2tFehler.Font = CType(resources.GetObject("CB_I2tFehler.Font"), System.Drawing.Font)
        Me.CB_I2tFehler.Image = CType(resources.GetObject("CB_I2tFehler.Image"), System.Drawing.Image)
        Me.CB_I2tFehler.ImageAlign = CType(resources.GetObject("CB_I2tFehler.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_I2tFehler.ImageIndex = CType(resources.GetObject("CB_I2tFehler.ImageIndex"), Integer)
        Me.CB_I2tFehler.ImeMode = CType(resources.GetObject("CB_I2tFehler.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_I2tFehler.Location = CType(resources.GetObject("CB_I2tFehler.Location"), System.Drawing.Point)
        Me.CB_I2tFehler.Name = "CB_I2tFehler"
        Me.CB_I2tFehler.RightToLeft = CType(resources.GetObject("CB_I2tFehler.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_I2tFehler.Size = CType(resources.GetObject("CB_I2tFehler.Size"), System.Drawing.Size)
        Me.CB_I2tFehler.TabIndex = CType(resources.GetObject("CB_I2tFehler.TabIndex"), Integer)
        Me.CB_I2tFehler.Text = resources.GetString("CB_I2tFehler.Text")
        Me.CB_I2tFehler.TextAlign = CType(resources.GetObject("CB_I2tFehler.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_I2tFehler.Visible = CType(resources.GetObject("CB_I2tFehler.Visible"), Boolean)
        '
        'GB_Monitor
        '
        Me.GB_Monitor.AccessibleDescription = CStr(resources.GetObject("GB_Monitor.AccessibleDescription"))
        Me.GB_Monitor.AccessibleName = CStr(resources.GetObject("GB_Monitor.AccessibleName"))
        Me.GB_Monitor.Anchor = CType(resources.GetObject("GB_Monitor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Monitor.BackgroundImage = CType(resources.GetObject("GB_Monitor.BackgroundImage"), System.Drawing.Image)
        Me.GB_Monitor.Controls.AddRange(New System.Windows.Forms.Control() {Me.CB_MotorKabel, Me.CB_I2tFehler})
        Me.GB_Monitor.Dock = CType(resources.GetObject("GB_Monitor.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Monitor.Enabled = CType(resources.GetObject("GB_Monitor.Enabled"), Boolean)
        Me.GB_Monitor.Font = CType(resources.GetObject("GB_Monitor.Font"), System.Drawing.Font)
        Me.GB_Monitor.ImeMode = CType(resources.GetObject("GB_Monitor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Monitor.Location = CType(resources.GetObject("GB_Monitor.Location"), System.Drawing.Point)
        Me.GB_Monitor.Name = "GB_Monitor"
        Me.GB_Monitor.RightToLeft = CType(resources.GetObject("GB_Monitor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Monitor.Size = CType(resources.GetObject("GB_Monitor.Size"), System.Drawing.Size)
        Me.GB_Monitor.TabIndex = CType(resources.GetObject("GB_Monitor.TabIndex"), Integer)
        Me.GB_Monitor.TabStop = False
        Me.GB_Monitor.Text = resources.GetString("GB_Monitor.Text")
        Me.GB_Monitor.Visible = CType(resources.GetObject("GB_Monitor.Visible"), Boolean)
        '
        'GB_Parallel
        '
        Me.GB_Parallel.AccessibleDescription = CStr(resources.GetObject("GB_Parallel.AccessibleDescription"))
        Me.GB_Parallel.AccessibleName = CStr(resources.GetObject("GB_Parallel.AccessibleName"))
        Me.GB_Parallel.Anchor = CType(resources.GetObject("GB_Parallel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GB_Parallel.BackgroundImage = CType(resources.GetObject("GB_Parallel.BackgroundImage"), System.Drawing.Image)
        Me.GB_Parallel.Controls.AddRange(New System.Windows.Forms.Control() {Me.RB_SyncMaster, Me.CB_SynchronParallel, Me.RB_SyncSlave})
        Me.GB_Parallel.Dock = CType(resources.GetObject("GB_Parallel.Dock"), System.Windows.Forms.DockStyle)
        Me.GB_Parallel.Enabled = CType(resources.GetObject("GB_Parallel.Enabled"), Boolean)
        Me.GB_Parallel.Font = CType(resources.GetObject("GB_Parallel.Font"), System.Drawing.Font)
        Me.GB_Parallel.ImeMode = CType(resources.GetObject("GB_Parallel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GB_Parallel.Location = CType(resources.GetObject("GB_Parallel.Location"), System.Drawing.Point)
        Me.GB_Parallel.Name = "GB_Parallel"
        Me.GB_Parallel.RightToLeft = CType(resources.GetObject("GB_Parallel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GB_Parallel.Size = CType(resources.GetObject("GB_Parallel.Size"), System.Drawing.Size)
        Me.GB_Parallel.TabIndex = CType(resources.GetObject("GB_Parallel.TabIndex"), Integer)
        Me.GB_Parallel.TabStop = False
        Me.GB_Parallel.Text = resources.GetString("GB_Parallel.Text")
        Me.GB_Parallel.Visible = CType(resources.GetObject("GB_Parallel.Visible"), Boolean)
        '
        'RB_SyncMaster
        '
        Me.RB_SyncMaster.AccessibleDescription = CStr(resources.GetObject("RB_SyncMaster.AccessibleDescription"))
        Me.RB_SyncMaster.AccessibleName = CStr(resources.GetObject("RB_SyncMaster.AccessibleName"))
        Me.RB_SyncMaster.Anchor = CType(resources.GetObject("RB_SyncMaster.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SyncMaster.Appearance = CType(resources.GetObject("RB_SyncMaster.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SyncMaster.BackgroundImage = CType(resources.GetObject("RB_SyncMaster.BackgroundImage"), System.Drawing.Image)
        Me.RB_SyncMaster.CheckAlign = CType(resources.GetObject("RB_SyncMaster.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SyncMaster.Dock = CType(resources.GetObject("RB_SyncMaster.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SyncMaster.Enabled = CType(resources.GetObject("RB_SyncMaster.Enabled"), Boolean)
        Me.RB_SyncMaster.FlatStyle = CType(resources.GetObject("RB_SyncMaster.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SyncMaster.Font = CType(resources.GetObject("RB_SyncMaster.Font"), System.Drawing.Font)
        Me.RB_SyncMaster.Image = CType(resources.GetObject("RB_SyncMaster.Image"), System.Drawing.Image)
        Me.RB_SyncMaster.ImageAlign = CType(resources.GetObject("RB_SyncMaster.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SyncMaster.ImageIndex = CType(resources.GetObject("RB_SyncMaster.ImageIndex"), Integer)
        Me.RB_SyncMaster.ImeMode = CType(resources.GetObject("RB_SyncMaster.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SyncMaster.Location = CType(resources.GetObject("RB_SyncMaster.Location"), System.Drawing.Point)
        Me.RB_SyncMaster.Name = "RB_SyncMaster"
        Me.RB_SyncMaster.RightToLeft = CType(resources.GetObject("RB_SyncMaster.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SyncMaster.Size = CType(resources.GetObject("RB_SyncMaster.Size"), System.Drawing.Size)
        Me.RB_SyncMaster.TabIndex = CType(resources.GetObject("RB_SyncMaster.TabIndex"), Integer)
        Me.RB_SyncMaster.Tag = "M"
        Me.RB_SyncMaster.Text = resources.GetString("RB_SyncMaster.Text")
        Me.RB_SyncMaster.TextAlign = CType(resources.GetObject("RB_SyncMaster.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SyncMaster.Visible = CType(resources.GetObject("RB_SyncMaster.Visible"), Boolean)
        '
        'CB_SynchronParallel
        '
        Me.CB_SynchronParallel.AccessibleDescription = CStr(resources.GetObject("CB_SynchronParallel.AccessibleDescription"))
        Me.CB_SynchronParallel.AccessibleName = CStr(resources.GetObject("CB_SynchronParallel.AccessibleName"))
        Me.CB_SynchronParallel.Anchor = CType(resources.GetObject("CB_SynchronParallel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CB_SynchronParallel.Appearance = CType(resources.GetObject("CB_SynchronParallel.Appearance"), System.Windows.Forms.Appearance)
        Me.CB_SynchronParallel.BackgroundImage = CType(resources.GetObject("CB_SynchronParallel.BackgroundImage"), System.Drawing.Image)
        Me.CB_SynchronParallel.CheckAlign = CType(resources.GetObject("CB_SynchronParallel.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CB_SynchronParallel.Dock = CType(resources.GetObject("CB_SynchronParallel.Dock"), System.Windows.Forms.DockStyle)
        Me.CB_SynchronParallel.Enabled = CType(resources.GetObject("CB_SynchronParallel.Enabled"), Boolean)
        Me.CB_SynchronParallel.FlatStyle = CType(resources.GetObject("CB_SynchronParallel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CB_SynchronParallel.Font = CType(resources.GetObject("CB_SynchronParallel.Font"), System.Drawing.Font)
        Me.CB_SynchronParallel.Image = CType(resources.GetObject("CB_SynchronParallel.Image"), System.Drawing.Image)
        Me.CB_SynchronParallel.ImageAlign = CType(resources.GetObject("CB_SynchronParallel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CB_SynchronParallel.ImageIndex = CType(resources.GetObject("CB_SynchronParallel.ImageIndex"), Integer)
        Me.CB_SynchronParallel.ImeMode = CType(resources.GetObject("CB_SynchronParallel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CB_SynchronParallel.Location = CType(resources.GetObject("CB_SynchronParallel.Location"), System.Drawing.Point)
        Me.CB_SynchronParallel.Name = "CB_SynchronParallel"
        Me.CB_SynchronParallel.RightToLeft = CType(resources.GetObject("CB_SynchronParallel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CB_SynchronParallel.Size = CType(resources.GetObject("CB_SynchronParallel.Size"), System.Drawing.Size)
        Me.CB_SynchronParallel.TabIndex = CType(resources.GetObject("CB_SynchronParallel.TabIndex"), Integer)
        Me.CB_SynchronParallel.Text = resources.GetString("CB_SynchronParallel.Text")
        Me.CB_SynchronParallel.TextAlign = CType(resources.GetObject("CB_SynchronParallel.TextAlign"), System.Drawing.ContentAlignment)
        Me.CB_SynchronParallel.Visible = CType(resources.GetObject("CB_SynchronParallel.Visible"), Boolean)
        '
        'RB_SyncSlave
        '
        Me.RB_SyncSlave.AccessibleDescription = CStr(resources.GetObject("RB_SyncSlave.AccessibleDescription"))
        Me.RB_SyncSlave.AccessibleName = CStr(resources.GetObject("RB_SyncSlave.AccessibleName"))
        Me.RB_SyncSlave.Anchor = CType(resources.GetObject("RB_SyncSlave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RB_SyncSlave.Appearance = CType(resources.GetObject("RB_SyncSlave.Appearance"), System.Windows.Forms.Appearance)
        Me.RB_SyncSlave.BackgroundImage = CType(resources.GetObject("RB_SyncSlave.BackgroundImage"), System.Drawing.Image)
        Me.RB_SyncSlave.CheckAlign = CType(resources.GetObject("RB_SyncSlave.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RB_SyncSlave.Dock = CType(resources.GetObject("RB_SyncSlave.Dock"), System.Windows.Forms.DockStyle)
        Me.RB_SyncSlave.Enabled = CType(resources.GetObject("RB_SyncSlave.Enabled"), Boolean)
        Me.RB_SyncSlave.FlatStyle = CType(resources.GetObject("RB_SyncSlave.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RB_SyncSlave.Font = CType(resources.GetObject("RB_SyncSlave.Font"), System.Drawing.Font)
        Me.RB_SyncSlave.Image = CType(resources.GetObject("RB_SyncSlave.Image"), System.Drawing.Image)
        Me.RB_SyncSlave.ImageAlign = CType(resources.GetObject("RB_SyncSlave.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RB_SyncSlave.ImageIndex = CType(resources.GetObject("RB_SyncSlave.ImageIndex"), Integer)
        Me.RB_SyncSlave.ImeMode = CType(resources.GetObject("RB_SyncSlave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RB_SyncSlave.Location = CType(resources.GetObject("RB_SyncSlave.Location"), System.Drawing.Point)
        Me.RB_SyncSlave.Name = "RB_SyncSlave"
        Me.RB_SyncSlave.RightToLeft = CType(resources.GetObject("RB_SyncSlave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RB_SyncSlave.Size = CType(resources.GetObject("RB_SyncSlave.Size"), System.Drawing.Size)
        Me.RB_SyncSlave.TabIndex = CType(resources.GetObject("RB_SyncSlave.TabIndex"), Integer)
        Me.RB_SyncSlave.Tag = "S"
        Me.RB_SyncSlave.Text = resources.GetString("RB_SyncSlave.Text")
        Me.RB_SyncSlave.TextAlign = CType(resources.GetObject("RB_SyncSlave.TextAlign"), System.Drawing.ContentAlignment)
        Me.RB_SyncSlave.Visible = CType(resources.GetObject("RB_SyncSlave.Visible"), Boolean)
        '
        'LB_PageName
        '
        Me.LB_PageName.AccessibleDescription = CStr(resources.GetObject("LB_PageName.AccessibleDescription"))
        Me.LB_PageName.AccessibleName = CStr(resources.GetObject("LB_PageName.AccessibleName"))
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
        Me.LB_PageName.Visible = CType(resources.GetObject("LB_PageName.Visible"), Boolean)
        '
        'ParamFlagsSwVersion
        '
        Me.AccessibleDescription = CStr(resources.GetObject("$this.AccessibleDescription"))
        Me.AccessibleName = CStr(resources.GetObject("$this.AccessibleName"))
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LB_PageName, Me.GB_Parallel, Me.GB_Monitor})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "ParamFlagsSwVersion"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabIndex = CType(resources.GetObject("$this.TabIndex"), Integer)
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GB_Monitor.ResumeLayout(False)
        Me.GB_Parallel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
