<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSvcConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSvcConfig))
        Me.cboInstalled = New System.Windows.Forms.ComboBox
        Me.btnFinish = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.CustomPanel5 = New XX_CustPanel.CustomPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.CustomPanel6 = New XX_CustPanel.CustomPanel
        Me.lbl04 = New System.Windows.Forms.Label
        Me.txt04 = New System.Windows.Forms.TextBox
        Me.lbl03 = New System.Windows.Forms.Label
        Me.txt03 = New System.Windows.Forms.TextBox
        Me.lbl02 = New System.Windows.Forms.Label
        Me.txt02 = New System.Windows.Forms.TextBox
        Me.lblOffVal = New System.Windows.Forms.Label
        Me.lbl01 = New System.Windows.Forms.Label
        Me.txt01 = New System.Windows.Forms.TextBox
        Me.btnLicCodes = New System.Windows.Forms.Button
        Me.CustomPanel5.SuspendLayout()
        Me.CustomPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboInstalled
        '
        Me.cboInstalled.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInstalled.FormattingEnabled = True
        Me.cboInstalled.Location = New System.Drawing.Point(153, 23)
        Me.cboInstalled.Name = "cboInstalled"
        Me.cboInstalled.Size = New System.Drawing.Size(394, 27)
        Me.cboInstalled.TabIndex = 0
        '
        'btnFinish
        '
        Me.btnFinish.BackgroundImage = My.Resources.Resources.btnGreenLg
        Me.btnFinish.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFinish.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinish.Location = New System.Drawing.Point(429, 356)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(144, 50)
        Me.btnFinish.TabIndex = 5
        Me.btnFinish.Text = "Finish"
        Me.btnFinish.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImage = My.Resources.Resources.btnRedLg
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(279, 356)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(144, 50)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'CustomPanel5
        '
        Me.CustomPanel5.BackColor = System.Drawing.Color.LightGray
        Me.CustomPanel5.BackColor2 = System.Drawing.Color.White
        Me.CustomPanel5.BorderColor = System.Drawing.Color.DimGray
        Me.CustomPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel5.Controls.Add(Me.Label4)
        Me.CustomPanel5.Curvature = 9
        Me.CustomPanel5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomPanel5.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.CustomPanel5.GradientMode = XX_CustPanel.LinearGradientMode.Vertical
        Me.CustomPanel5.Location = New System.Drawing.Point(24, 9)
        Me.CustomPanel5.Name = "CustomPanel5"
        Me.CustomPanel5.Size = New System.Drawing.Size(106, 34)
        Me.CustomPanel5.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label4.Location = New System.Drawing.Point(5, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 19)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Information"
        '
        'CustomPanel6
        '
        Me.CustomPanel6.BackColor = System.Drawing.Color.LightGray
        Me.CustomPanel6.BackColor2 = System.Drawing.Color.White
        Me.CustomPanel6.BorderColor = System.Drawing.Color.DimGray
        Me.CustomPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel6.Controls.Add(Me.lbl04)
        Me.CustomPanel6.Controls.Add(Me.txt04)
        Me.CustomPanel6.Controls.Add(Me.lbl03)
        Me.CustomPanel6.Controls.Add(Me.txt03)
        Me.CustomPanel6.Controls.Add(Me.lbl02)
        Me.CustomPanel6.Controls.Add(Me.txt02)
        Me.CustomPanel6.Controls.Add(Me.lblOffVal)
        Me.CustomPanel6.Controls.Add(Me.lbl01)
        Me.CustomPanel6.Controls.Add(Me.txt01)
        Me.CustomPanel6.Controls.Add(Me.cboInstalled)
        Me.CustomPanel6.Curvature = 9
        Me.CustomPanel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomPanel6.GradientMode = XX_CustPanel.LinearGradientMode.Vertical
        Me.CustomPanel6.Location = New System.Drawing.Point(9, 24)
        Me.CustomPanel6.Name = "CustomPanel6"
        Me.CustomPanel6.Size = New System.Drawing.Size(564, 321)
        Me.CustomPanel6.TabIndex = 23
        '
        'lbl04
        '
        Me.lbl04.AutoSize = True
        Me.lbl04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.DimGray
        Me.lbl04.Location = New System.Drawing.Point(11, 255)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(0, 19)
        Me.lbl04.TabIndex = 21
        '
        'txt04
        '
        Me.txt04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt04.Location = New System.Drawing.Point(36, 277)
        Me.txt04.Name = "txt04"
        Me.txt04.Size = New System.Drawing.Size(511, 26)
        Me.txt04.TabIndex = 4
        '
        'lbl03
        '
        Me.lbl03.AutoSize = True
        Me.lbl03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.DimGray
        Me.lbl03.Location = New System.Drawing.Point(11, 191)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(0, 19)
        Me.lbl03.TabIndex = 19
        '
        'txt03
        '
        Me.txt03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt03.Location = New System.Drawing.Point(36, 213)
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(511, 26)
        Me.txt03.TabIndex = 3
        '
        'lbl02
        '
        Me.lbl02.AutoSize = True
        Me.lbl02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.DimGray
        Me.lbl02.Location = New System.Drawing.Point(11, 128)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(0, 19)
        Me.lbl02.TabIndex = 17
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt02.Location = New System.Drawing.Point(36, 150)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(511, 26)
        Me.txt02.TabIndex = 2
        '
        'lblOffVal
        '
        Me.lblOffVal.AutoSize = True
        Me.lblOffVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffVal.ForeColor = System.Drawing.Color.DimGray
        Me.lblOffVal.Location = New System.Drawing.Point(11, 26)
        Me.lblOffVal.Name = "lblOffVal"
        Me.lblOffVal.Size = New System.Drawing.Size(136, 19)
        Me.lblOffVal.TabIndex = 11
        Me.lblOffVal.Text = "Selected Service"
        '
        'lbl01
        '
        Me.lbl01.AutoSize = True
        Me.lbl01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.DimGray
        Me.lbl01.Location = New System.Drawing.Point(11, 64)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(0, 19)
        Me.lbl01.TabIndex = 15
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt01.Location = New System.Drawing.Point(36, 86)
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(511, 26)
        Me.txt01.TabIndex = 1
        '
        'btnLicCodes
        '
        Me.btnLicCodes.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLicCodes.Image = CType(resources.GetObject("btnLicCodes.Image"), System.Drawing.Image)
        Me.btnLicCodes.Location = New System.Drawing.Point(9, 356)
        Me.btnLicCodes.Name = "btnLicCodes"
        Me.btnLicCodes.Size = New System.Drawing.Size(244, 50)
        Me.btnLicCodes.TabIndex = 29
        Me.btnLicCodes.Text = "Get License Codes"
        Me.btnLicCodes.UseVisualStyleBackColor = True
        '
        'frmSvcConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(582, 415)
        Me.Controls.Add(Me.btnLicCodes)
        Me.Controls.Add(Me.CustomPanel5)
        Me.Controls.Add(Me.CustomPanel6)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSvcConfig"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "BrimeVan Service Configuration Tool"
        Me.CustomPanel5.ResumeLayout(False)
        Me.CustomPanel5.PerformLayout()
        Me.CustomPanel6.ResumeLayout(False)
        Me.CustomPanel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboInstalled As System.Windows.Forms.ComboBox
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents CustomPanel5 As XX_CustPanel.CustomPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel6 As XX_CustPanel.CustomPanel
    Friend WithEvents lblOffVal As System.Windows.Forms.Label
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents txt01 As System.Windows.Forms.TextBox
    Friend WithEvents lbl04 As System.Windows.Forms.Label
    Friend WithEvents txt04 As System.Windows.Forms.TextBox
    Friend WithEvents lbl03 As System.Windows.Forms.Label
    Friend WithEvents txt03 As System.Windows.Forms.TextBox
    Friend WithEvents lbl02 As System.Windows.Forms.Label
    Friend WithEvents txt02 As System.Windows.Forms.TextBox
    Friend WithEvents btnLicCodes As System.Windows.Forms.Button

End Class
