Partial Public Class ParamEDCommands
    Inherits C_ParamPage
    Friend WithEvents LB_PageName As System.Windows.Forms.Label
    Friend WithEvents RTB_Note As System.Windows.Forms.RichTextBox

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LB_PageName = New System.Windows.Forms.Label
        Me.RTB_Note = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'LB_PageName
        '
        Me.LB_PageName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LB_PageName.Location = New System.Drawing.Point(0, 8)
        Me.LB_PageName.Name = "LB_PageName"
        Me.LB_PageName.Size = New System.Drawing.Size(320, 16)
        Me.LB_PageName.TabIndex = 560
        Me.LB_PageName.Text = "Software / ENDAT / Commands"
        Me.LB_PageName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RTB_Note
        '
        Me.RTB_Note.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Note.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTB_Note.Location = New System.Drawing.Point(8, 360)
        Me.RTB_Note.Name = "RTB_Note"
        Me.RTB_Note.ReadOnly = True
        Me.RTB_Note.Size = New System.Drawing.Size(304, 56)
        Me.RTB_Note.TabIndex = 570
        Me.RTB_Note.Text = "Note:" & Global.Microsoft.VisualBasic.ChrW(10) & "This page is enabled i" & _
        "f ENDAT.HEX extention software is correctly installed, and sine encoder is used" & _
        " as position feedback."
        '
        'ParamEDCommands
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RTB_Note, Me.LB_PageName})
        Me.Name = "ParamEDCommands"
        Me.Size = New System.Drawing.Size(320, 420)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
