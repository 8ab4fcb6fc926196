<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogin
    Inherits GeneralLib.FrmParent

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogin))
        Me.LoginBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.BranchComboBox = New UCLib.ZalnoroComboBox()
        Me.PasswordTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UserNameTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LoginBtn
        '
        Me.LoginBtn.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.LoginBtn.Appearance.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBtn.Appearance.Options.UseBackColor = True
        Me.LoginBtn.Appearance.Options.UseFont = True
        Me.LoginBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightCyan
        Me.LoginBtn.AppearanceHovered.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBtn.AppearanceHovered.Options.UseBackColor = True
        Me.LoginBtn.AppearanceHovered.Options.UseFont = True
        Me.LoginBtn.ImageOptions.Image = CType(resources.GetObject("LoginBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.LoginBtn.Location = New System.Drawing.Point(279, 116)
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.Size = New System.Drawing.Size(96, 23)
        Me.LoginBtn.TabIndex = 3
        Me.LoginBtn.Text = "Login"
        '
        'CancelBtn
        '
        Me.CancelBtn.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.CancelBtn.Appearance.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelBtn.Appearance.Options.UseBackColor = True
        Me.CancelBtn.Appearance.Options.UseFont = True
        Me.CancelBtn.AppearanceHovered.BackColor = System.Drawing.Color.LightCyan
        Me.CancelBtn.AppearanceHovered.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelBtn.AppearanceHovered.Options.UseBackColor = True
        Me.CancelBtn.AppearanceHovered.Options.UseFont = True
        Me.CancelBtn.ImageOptions.Image = CType(resources.GetObject("CancelBtn.ImageOptions.Image"), System.Drawing.Image)
        Me.CancelBtn.Location = New System.Drawing.Point(401, 116)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(82, 23)
        Me.CancelBtn.TabIndex = 4
        Me.CancelBtn.Text = "Cancel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 6)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(189, 133)
        Me.PanelControl1.TabIndex = 51
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(0, 0)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(189, 133)
        Me.PictureEdit1.TabIndex = 0
        '
        'BranchComboBox
        '
        Me.BranchComboBox.BackColor = System.Drawing.Color.Transparent
        Me.BranchComboBox.DataSource = Nothing
        Me.BranchComboBox.DisplayMember = Nothing
        Me.BranchComboBox.Font = New System.Drawing.Font("Cambria", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchComboBox.Location = New System.Drawing.Point(279, 17)
        Me.BranchComboBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BranchComboBox.Name = "BranchComboBox"
        Me.BranchComboBox.NText = Nothing
        Me.BranchComboBox.SelectedIndex = -1
        Me.BranchComboBox.SelectedItem = Nothing
        Me.BranchComboBox.SelectedValue = Nothing
        Me.BranchComboBox.Size = New System.Drawing.Size(204, 27)
        Me.BranchComboBox.TabIndex = 0
        Me.BranchComboBox.ValueMember = Nothing
        '
        'PasswordTextEdit
        '
        Me.PasswordTextEdit.EditValue = ""
        Me.PasswordTextEdit.EnterMoveNextControl = True
        Me.PasswordTextEdit.Location = New System.Drawing.Point(279, 81)
        Me.PasswordTextEdit.Name = "PasswordTextEdit"
        Me.PasswordTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextEdit.Properties.Appearance.Options.UseFont = True
        Me.PasswordTextEdit.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextEdit.Properties.ValidateOnEnterKey = True
        Me.PasswordTextEdit.Size = New System.Drawing.Size(204, 22)
        Me.PasswordTextEdit.TabIndex = 2
        '
        'UserNameTextEdit
        '
        Me.UserNameTextEdit.EditValue = ""
        Me.UserNameTextEdit.EnterMoveNextControl = True
        Me.UserNameTextEdit.Location = New System.Drawing.Point(279, 48)
        Me.UserNameTextEdit.Name = "UserNameTextEdit"
        Me.UserNameTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameTextEdit.Properties.Appearance.Options.UseFont = True
        Me.UserNameTextEdit.Size = New System.Drawing.Size(204, 22)
        Me.UserNameTextEdit.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(226, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl1.TabIndex = 44
        Me.LabelControl1.Text = "Branch"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(213, 84)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl3.TabIndex = 45
        Me.LabelControl3.Text = "Password"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(209, 52)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl2.TabIndex = 46
        Me.LabelControl2.Text = "UserName"
        '
        'FrmLogin
        '
        Me.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(491, 149)
        Me.Controls.Add(Me.LoginBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BranchComboBox)
        Me.Controls.Add(Me.PasswordTextEdit)
        Me.Controls.Add(Me.UserNameTextEdit)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "FrmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LoginBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BranchComboBox As UCLib.ZalnoroComboBox
    Friend WithEvents PasswordTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UserNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
