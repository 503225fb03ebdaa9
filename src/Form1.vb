' Reads the DisableLockscrn registry value when the form is built to select the matching radio
' button, and writes it straight back whenever a button is clicked.
Imports Microsoft.Win32
Public Class Form1

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        If CBool(Registry.GetValue("HKEY_LOCAL_MACHINE\System\State\Connectivity", "DisableLockscrn", 2)) Then
            ' A missing value in an existing key defaults to 2, so CBool gives True; only a stored
            ' 0 selects RadioButton1.
            Me.RadioButton2.Checked = True
        Else
            Me.RadioButton1.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so the constructor setting Checked writes nothing.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\System\State\Connectivity", "DisableLockscrn", 0)
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Registry.SetValue("HKEY_LOCAL_MACHINE\System\State\Connectivity", "DisableLockscrn", 2)
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Close()
    End Sub


    Private Sub Form1BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form1BindingSource1.CurrentChanged

    End Sub
End Class
