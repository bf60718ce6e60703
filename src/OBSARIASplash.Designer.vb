<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OBSARIASplash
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
    Friend WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OBSARIASplash))
        Me.Version = New System.Windows.Forms.Label
        Me.ApplicationTitle = New System.Windows.Forms.Label
        Me.OBSARIABox = New System.Windows.Forms.PictureBox
        Me.OBSARIALink = New System.Windows.Forms.LinkLabel
        CType(Me.OBSARIABox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(227, 247)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(241, 23)
        Me.Version.TabIndex = 1
        Me.Version.Text = "Version {0}.{1:00}"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitle.Location = New System.Drawing.Point(28, 209)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(440, 38)
        Me.ApplicationTitle.TabIndex = 0
        Me.ApplicationTitle.Text = "ApplicationTitle"
        Me.ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OBSARIABox
        '
        Me.OBSARIABox.BackgroundImage = CType(resources.GetObject("OBSARIABox.BackgroundImage"), System.Drawing.Image)
        Me.OBSARIABox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OBSARIABox.ErrorImage = Nothing
        Me.OBSARIABox.InitialImage = Nothing
        Me.OBSARIABox.Location = New System.Drawing.Point(28, 12)
        Me.OBSARIABox.Name = "OBSARIABox"
        Me.OBSARIABox.Size = New System.Drawing.Size(440, 188)
        Me.OBSARIABox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.OBSARIABox.TabIndex = 2
        Me.OBSARIABox.TabStop = False
        '
        'OBSARIALink
        '
        Me.OBSARIALink.AutoSize = True
        Me.OBSARIALink.Location = New System.Drawing.Point(254, 270)
        Me.OBSARIALink.Name = "OBSARIALink"
        Me.OBSARIALink.Size = New System.Drawing.Size(214, 13)
        Me.OBSARIALink.TabIndex = 3
        Me.OBSARIALink.TabStop = True
        Me.OBSARIALink.Text = "www.chipvendor.example/microcontrollers/"
        Me.OBSARIALink.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OBSARIASplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.OBSARIALink)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.OBSARIABox)
        Me.Controls.Add(Me.ApplicationTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OBSARIASplash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.OBSARIABox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OBSARIABox As System.Windows.Forms.PictureBox
    Friend WithEvents OBSARIALink As System.Windows.Forms.LinkLabel
End Class
