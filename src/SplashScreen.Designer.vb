<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen))
        Me.PictureBoxFABRICAM = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtSerialNumber = New System.Windows.Forms.TextBox()
        Me.BtnSerialNumber = New System.Windows.Forms.Button()
        CType(Me.PictureBoxFABRICAM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxFABRICAM
        '
        Me.PictureBoxFABRICAM.Image = CType(resources.GetObject("PictureBoxFABRICAM.Image"), System.Drawing.Image)
        Me.PictureBoxFABRICAM.Location = New System.Drawing.Point(0, -2)
        Me.PictureBoxFABRICAM.Name = "PictureBoxFABRICAM"
        Me.PictureBoxFABRICAM.Size = New System.Drawing.Size(512, 266)
        Me.PictureBoxFABRICAM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxFABRICAM.TabIndex = 0
        Me.PictureBoxFABRICAM.TabStop = False
        Me.PictureBoxFABRICAM.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Serial Number"
        '
        'TxtSerialNumber
        '
        Me.TxtSerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSerialNumber.Location = New System.Drawing.Point(91, 10)
        Me.TxtSerialNumber.Name = "TxtSerialNumber"
        Me.TxtSerialNumber.Size = New System.Drawing.Size(89, 21)
        Me.TxtSerialNumber.TabIndex = 6
        '
        'BtnSerialNumber
        '
        Me.BtnSerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSerialNumber.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.BtnSerialNumber.Location = New System.Drawing.Point(186, 4)
        Me.BtnSerialNumber.Name = "BtnSerialNumber"
        Me.BtnSerialNumber.Size = New System.Drawing.Size(104, 35)
        Me.BtnSerialNumber.TabIndex = 5
        Me.BtnSerialNumber.Text = "Get Serial Number "
        Me.BtnSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSerialNumber.UseVisualStyleBackColor = True
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(526, 267)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtSerialNumber)
        Me.Controls.Add(Me.BtnSerialNumber)
        Me.Controls.Add(Me.PictureBoxFABRICAM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBoxFABRICAM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBoxFABRICAM As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents BtnSerialNumber As System.Windows.Forms.Button

End Class
