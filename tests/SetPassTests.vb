'The jobs of set_pass, SET and Cancel, with the registry store where MONO_REGISTRY_PATH points.
<TestFixture>
Public Class SetPassTests
    ''' <summary>
    ''' Registry path under LocalMachine that set_pass writes to; each test checks afterwards
    ''' whether the key exists.
    ''' </summary>
    Const KeyPath As String = "SOFTWARE\Microsoft\FP"

    <SetUp>
    Public Sub DeleteKey()
        ' Runs before every test, and False means no error when the key is absent, so a non-null
        ' key later can only come from that test's click.
        Registry.LocalMachine.DeleteSubKeyTree(KeyPath, False)
    End Sub

    Private Function OpenSetPass(ByVal password As String, ByVal retyped As String) As set_pass
        Dim form As New set_pass
        form.Show()
        ' Controls are looked up by name, so these names must match the designer's controls on
        ' set_pass.
        form.Controls("TextBox1").Text = password
        form.Controls("TextBox2").Text = retyped
        Return form
    End Function

    'Clicks the button, answers each message box that shows, and returns how many showed.
    Private Function Click(ByVal form As set_pass, ByVal button As String) As Integer
        Dim boxes As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        ' PerformClick waits while a modal box is open, but the box's own message loop still runs
        ' timer ticks on the UI thread, which lets this handler close it.
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.GetType().Name = "MessageBoxForm" Then
                                           boxes += 1
                                           open.Close()
                                           ' At most one box is closed per tick; a second box
                                           ' waits for the next 50 ms tick.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        CType(form.Controls(button), Button).PerformClick()
        timer.Dispose()
        Return boxes
    End Function

    <Test>
    Public Sub SetStoresThePasswordAndOpensPass()
        Dim form = OpenSetPass("secret123", "secret123")
        Assert.AreEqual(1, Click(form, "Button1"))
        Dim stored = Registry.LocalMachine.OpenSubKey(KeyPath).GetValue("d")
        ' The stored value "d" must decode through the same XorString key back to the typed text.
        Assert.AreEqual("secret123", form.XorString(stored, "sdfjbds"))
        Assert.IsTrue(form.IsDisposed)
        ' Single fails unless exactly one pass form is open.
        Dim opened = Application.OpenForms.OfType(Of pass).Single()
        opened.Close()
    End Sub

    <Test>
    Public Sub SetRefusesDifferentOrShortPasswords()
        ' One case has a mismatched retype and one a five-character password; each must show one
        ' box, store nothing and keep the form visible.
        For Each typed In {({"secret123", "secret124"}), ({"short", "short"})}
            Dim form = OpenSetPass(typed(0), typed(1))
            Assert.AreEqual(1, Click(form, "Button1"))
            Assert.IsNull(Registry.LocalMachine.OpenSubKey(KeyPath))
            Assert.IsTrue(form.Visible)
            form.Close()
        Next
    End Sub

    <Test>
    Public Sub CancelHidesAndStoresNothing()
        Dim form = OpenSetPass("secret123", "secret123")
        ' Cancel shows no box and only hides the form, so Close is still needed.
        Assert.AreEqual(0, Click(form, "Button2"))
        Assert.IsFalse(form.Visible)
        Assert.IsNull(Registry.LocalMachine.OpenSubKey(KeyPath))
        form.Close()
    End Sub
End Class
