<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    Private MainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Form1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        CType(Me.Form1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Закрыть"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(47, 34)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(154, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = False
        Me.RadioButton1.Text = "Вкл"
        '
        'Form1BindingSource1
        '
        Me.Form1BindingSource1.DataSource = GetType(SmartDeviceProject7.Form1)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(47, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(166, 33)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = False
        Me.RadioButton2.Text = "Выкл"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Авто Lockscreen"
        CType(Me.Form1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Form1BindingSource1 As System.Windows.Forms.BindingSource
End Class
