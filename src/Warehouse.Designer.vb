<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Warehouse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.warehouseLogin = New System.Windows.Forms.Label()
        Me.loginBTN = New System.Windows.Forms.Button()
        Me.passwordTB = New System.Windows.Forms.TextBox()
        Me.passwordLBL = New System.Windows.Forms.Label()
        Me.userNameTB = New System.Windows.Forms.TextBox()
        Me.userNameLBL = New System.Windows.Forms.Label()
        Me.cancelBTN = New System.Windows.Forms.Button()
        Me.displayLBL = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'warehouseLogin
        '
        Me.warehouseLogin.Location = New System.Drawing.Point(0, 0)
        Me.warehouseLogin.Name = "warehouseLogin"
        Me.warehouseLogin.Size = New System.Drawing.Size(204, 40)
        Me.warehouseLogin.Text = "WAREHOUSE"
        '
        'loginBTN
        '
        Me.loginBTN.Location = New System.Drawing.Point(126, 200)
        Me.loginBTN.Name = "loginBTN"
        Me.loginBTN.Size = New System.Drawing.Size(52, 27)
        Me.loginBTN.TabIndex = 15
        Me.loginBTN.Text = "Login"
        '
        'passwordTB
        '
        Me.passwordTB.Location = New System.Drawing.Point(61, 145)
        Me.passwordTB.Name = "passwordTB"
        Me.passwordTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.passwordTB.Size = New System.Drawing.Size(100, 23)
        Me.passwordTB.TabIndex = 14
        '
        'passwordLBL
        '
        Me.passwordLBL.Location = New System.Drawing.Point(61, 121)
        Me.passwordLBL.Name = "passwordLBL"
        Me.passwordLBL.Size = New System.Drawing.Size(100, 20)
        Me.passwordLBL.Text = "Password"
        '
        'userNameTB
        '
        Me.userNameTB.Location = New System.Drawing.Point(61, 91)
        Me.userNameTB.Name = "userNameTB"
        Me.userNameTB.Size = New System.Drawing.Size(100, 23)
        Me.userNameTB.TabIndex = 13
        '
        'userNameLBL
        '
        Me.userNameLBL.Location = New System.Drawing.Point(61, 67)
        Me.userNameLBL.Name = "userNameLBL"
        Me.userNameLBL.Size = New System.Drawing.Size(100, 20)
        Me.userNameLBL.Text = "Username"
        '
        'cancelBTN
        '
        Me.cancelBTN.Location = New System.Drawing.Point(126, 233)
        Me.cancelBTN.Name = "cancelBTN"
        Me.cancelBTN.Size = New System.Drawing.Size(52, 27)
        Me.cancelBTN.TabIndex = 19
        Me.cancelBTN.Text = "Cancel"
        '
        'displayLBL
        '
        Me.displayLBL.Location = New System.Drawing.Point(61, 175)
        Me.displayLBL.Name = "displayLBL"
        Me.displayLBL.Size = New System.Drawing.Size(100, 20)
        Me.displayLBL.Text = "Password"
        '
        'Warehouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(238, 295)
        Me.Controls.Add(Me.displayLBL)
        Me.Controls.Add(Me.cancelBTN)
        Me.Controls.Add(Me.loginBTN)
        Me.Controls.Add(Me.passwordTB)
        Me.Controls.Add(Me.passwordLBL)
        Me.Controls.Add(Me.userNameTB)
        Me.Controls.Add(Me.userNameLBL)
        Me.Controls.Add(Me.warehouseLogin)
        Me.Menu = Me.mainMenu1
        Me.Name = "Warehouse"
        Me.Text = "Warehouse"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents warehouseLogin As System.Windows.Forms.Label
    Friend WithEvents loginBTN As System.Windows.Forms.Button
    Friend WithEvents passwordTB As System.Windows.Forms.TextBox
    Friend WithEvents passwordLBL As System.Windows.Forms.Label
    Friend WithEvents userNameTB As System.Windows.Forms.TextBox
    Friend WithEvents userNameLBL As System.Windows.Forms.Label
    Friend WithEvents cancelBTN As System.Windows.Forms.Button
    Friend WithEvents displayLBL As System.Windows.Forms.Label
End Class
