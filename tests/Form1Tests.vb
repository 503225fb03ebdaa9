Public Class Form1Tests
    ''' <summary>
    ''' SubKeyName goes with Registry.LocalMachine, while KeyName adds the hive prefix that the
    ''' shared Registry.GetValue and SetValue need; both must name the same key.
    ''' </summary>
    Private Const SubKeyName As String = "System\State\Connectivity"
    Private Const KeyName As String = "HKEY_LOCAL_MACHINE\" & SubKeyName
    Private Const ValueName As String = "DisableLockscrn"

    Shared Sub New()
        ' Mono's registry keeps HKEY_LOCAL_MACHINE under this folder: one of the tests' own.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
    End Sub

    ''' <summary>
    ''' Single throws unless exactly one radio button carries this text, so a duplicate or renamed
    ''' label fails the test here.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal text As String) As RadioButton
        Return form.Controls.OfType(Of RadioButton)().Single(Function(c) c.Text = text)
    End Function

    <Fact>
    Public Sub StartChecksВклForZeroOnly()
        ' 0 expects "Вкл" checked, while 1 and a missing value (DeleteValue with False does not
        ' throw when absent) both expect "Выкл".
        For Each value In New Object() {0, 1, Nothing}
            Dim key = Registry.LocalMachine.CreateSubKey(SubKeyName)
            If value Is Nothing Then key.DeleteValue(ValueName, False) Else key.SetValue(ValueName, value)
            Using form As New SmartDeviceProject7.Form1()
                ' Equals compares the boxed values, so Nothing and 1 both give False.
                Dim вкл = Equals(value, 0)
                Assert.Equal(вкл, Find(form, "Вкл").Checked)
                Assert.Equal(Not вкл, Find(form, "Выкл").Checked)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Each case starts from a value the click must replace: "Вкл" over 2 stores 0, "Выкл" over 0
    ''' stores 2.
    ''' </summary>
    <Theory>
    <InlineData("Вкл", 2, 0)>
    <InlineData("Выкл", 0, 2)>
    Public Sub ClickWritesValue(ByVal text As String, ByVal before As Integer, ByVal expected As Integer)
        Registry.SetValue(KeyName, ValueName, before)
        Using form As New SmartDeviceProject7.Form1()
            form.Show()
            Find(form, text).PerformClick()
            Assert.True(Find(form, text).Checked)
        End Using
        ' Read only after Using disposes the form, so the click's write must already be in the
        ' registry.
        Assert.Equal(expected, Registry.GetValue(KeyName, ValueName, Nothing))
    End Sub

    <Fact>
    Public Sub ЗакрытьClosesTheWindow()
        Dim form As New SmartDeviceProject7.Form1()
        form.Show()
        form.Menu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = "Закрыть").PerformClick()
        ' A shown form is disposed when it closes, so IsDisposed confirms the menu item closed it.
        Assert.True(form.IsDisposed)
    End Sub
End Class
