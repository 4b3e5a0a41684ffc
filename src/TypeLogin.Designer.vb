<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypeLogin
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
        Me.components = New System.ComponentModel.Container()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.JITDataSet = New JITDataSet()
        Me.LoginDrivers = New System.Windows.Forms.Button()
        Me.LoginMechanics = New System.Windows.Forms.Button()
        Me.LoginWarehouse = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.JITDataSet
        Me.BindingSource1.Position = 0
        '
        'JITDataSet
        '
        Me.JITDataSet.DataSetName = "JITDataSet"
        Me.JITDataSet.Prefix = ""
        Me.JITDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LoginDrivers
        '
        Me.LoginDrivers.Location = New System.Drawing.Point(67, 54)
        Me.LoginDrivers.Name = "LoginDrivers"
        Me.LoginDrivers.Size = New System.Drawing.Size(105, 55)
        Me.LoginDrivers.TabIndex = 0
        Me.LoginDrivers.Text = "Drivers"
        '
        'LoginMechanics
        '
        Me.LoginMechanics.Location = New System.Drawing.Point(67, 115)
        Me.LoginMechanics.Name = "LoginMechanics"
        Me.LoginMechanics.Size = New System.Drawing.Size(105, 55)
        Me.LoginMechanics.TabIndex = 1
        Me.LoginMechanics.Text = "Mechanics"
        '
        'LoginWarehouse
        '
        Me.LoginWarehouse.Location = New System.Drawing.Point(67, 176)
        Me.LoginWarehouse.Name = "LoginWarehouse"
        Me.LoginWarehouse.Size = New System.Drawing.Size(105, 55)
        Me.LoginWarehouse.TabIndex = 2
        Me.LoginWarehouse.Text = "Warehouse"
        '
        'TypeLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(238, 295)
        Me.Controls.Add(Me.LoginWarehouse)
        Me.Controls.Add(Me.LoginMechanics)
        Me.Controls.Add(Me.LoginDrivers)
        Me.Menu = Me.mainMenu1
        Me.Name = "TypeLogin"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents JITDataSet As JITDataSet
    Friend WithEvents LoginDrivers As System.Windows.Forms.Button
    Friend WithEvents LoginMechanics As System.Windows.Forms.Button
    Friend WithEvents LoginWarehouse As System.Windows.Forms.Button
End Class
