Partial Class AboutSerial
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents picIcon As System.Windows.Forms.PictureBox
    Public WithEvents lblDescription As System.Windows.Forms.Label
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblVersion As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AboutSerial))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ToolTip1.Active = True
        Me.picIcon = New System.Windows.Forms.PictureBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Référentiel Sériés"
        Me.ClientSize = New System.Drawing.Size(382, 192)
        Me.Location = New System.Drawing.Point(156, 129)
        Me.Icon = CType(resources.GetObject("AboutSerial.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "AboutSerial"
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
        Me.picIcon.Location = New System.Drawing.Point(16, 16)
        Me.picIcon.Image = CType(resources.GetObject("picIcon.Image"), System.Drawing.Image)
        Me.picIcon.TabIndex = 0
        Me.picIcon.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picIcon.Dock = System.Windows.Forms.DockStyle.None
        Me.picIcon.BackColor = System.Drawing.SystemColors.Control
        Me.picIcon.CausesValidation = True
        Me.picIcon.Enabled = True
        Me.picIcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picIcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.picIcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picIcon.TabStop = True
        Me.picIcon.Visible = True
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIcon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.picIcon.Name = "picIcon"
        Me.lblDescription.Text = "App Description"
        Me.lblDescription.ForeColor = System.Drawing.Color.Black
        Me.lblDescription.Size = New System.Drawing.Size(259, 78)
        Me.lblDescription.Location = New System.Drawing.Point(70, 75)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblDescription.BackColor = System.Drawing.SystemColors.Control
        Me.lblDescription.Enabled = True
        Me.lblDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescription.UseMnemonic = True
        Me.lblDescription.Visible = True
        Me.lblDescription.AutoSize = False
        Me.lblDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblDescription.Name = "lblDescription"
        Me.lblTitle.Text = "Application Title"
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.Size = New System.Drawing.Size(259, 32)
        Me.lblTitle.Location = New System.Drawing.Point(70, 16)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Enabled = True
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.UseMnemonic = True
        Me.lblTitle.Visible = True
        Me.lblTitle.AutoSize = False
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblTitle.Name = "lblTitle"
        Me.lblVersion.Text = "Version"
        Me.lblVersion.Size = New System.Drawing.Size(259, 15)
        Me.lblVersion.Location = New System.Drawing.Point(70, 52)
        Me.lblVersion.TabIndex = 3
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Enabled = True
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.UseMnemonic = True
        Me.lblVersion.Visible = True
        Me.lblVersion.AutoSize = False
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblVersion.Name = "lblVersion"
        Me.Controls.Add(picIcon)
        Me.Controls.Add(lblDescription)
        Me.Controls.Add(lblTitle)
        Me.Controls.Add(lblVersion)
    End Sub
End Class
