Imports System.Reflection
Imports Microsoft.Win32
Imports Xunit

' Drives the real Form1 as the program builds it, against Mono's file registry at MONO_REGISTRY_PATH
' (test.sh points it at a fresh copy of stubs/registry).
Public Class Form1Tests

    Private Const ColorKey As String = "SOFTWARE\Microsoft\Color"

    Private Shared Function FormControl(form As Form1, name As String) As Control
        Return CType(GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Control)
    End Function

    ' Raises an event through the control's protected On... method, as a tap on the device does.
    Private Shared Sub Raise(target As Control, onEvent As String, args As EventArgs)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    <Theory>
    <InlineData("P1", 0)>
    <InlineData("P2", 30)>
    <InlineData("P3", 256)>
    <InlineData("P15", 376)>
    Public Sub TapWritesTheSwatchBaseHue(name As String, hue As Integer)
        ' Seeds BaseHue with -1, a value no swatch writes, so the check below passes only if the
        ' tap itself stored the hue.
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & ColorKey, "BaseHue", -1)
        Using form As New Form1()
            ' The hue is read back after the form is disposed, so the write must already be stored
            ' in the registry by then.
            Raise(FormControl(form, name), "OnClick", EventArgs.Empty)
        End Using
        Using key = Registry.LocalMachine.OpenSubKey(ColorKey)
            Assert.Equal(hue, key.GetValue("BaseHue"))
        End Using
    End Sub

    <Theory>
    <InlineData("P1")>
    <InlineData("P15")>
    Public Sub SwatchIsRoyalBlueOnlyWhilePressed(name As String)
        Using form As New Form1()
            Dim p = FormControl(form, name)
            ' A left-button press with one click at (5,5) and no wheel delta; the same args serve
            ' for the release.
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            Raise(p, "OnMouseDown", press)
            Assert.Equal(Color.RoyalBlue, p.BackColor)
            Raise(p, "OnMouseUp", press)
            Assert.Equal(Color.White, p.BackColor)
        End Using
    End Sub

    ' Every link is bound to LinkLabel_Click and carries the run on past P15 in steps of ten.
    <Fact>
    Public Sub LinkTapWritesTheHueThatTheLinkShows()
        ' The label numbers skip 27 to 35, but the hue follows the index, so i = 18 picks
        ' LinkLabel36 and expects 386 + 180 = 566.
        Dim links = {9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 36, 37, 38}
        Using form As New Form1()
            For i = 0 To links.Length - 1
                ' Reset before each tap so a hue left by the previous link cannot satisfy this
                ' one.
                Registry.SetValue("HKEY_LOCAL_MACHINE\" & ColorKey, "BaseHue", -1)
                Dim link = FormControl(form, "LinkLabel" & links(i))
                Raise(link, "OnClick", EventArgs.Empty)
                Using key = Registry.LocalMachine.OpenSubKey(ColorKey)
                    Assert.Equal(386 + 10 * i, key.GetValue("BaseHue"))
                End Using
                ' The expected hue is compared as text against the label's caption.
                Assert.Equal(CStr(386 + 10 * i), link.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Using form As New Form1()
            ' The form is shown first because closing a shown form also disposes it, which is what
            ' IsDisposed checks.
            form.Show()
            Raise(FormControl(form, "Button3"), "OnClick", EventArgs.Empty)
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub TapWithoutTheColorKeyThrowsAndWritesNothing()
        ' With the key gone, the handler meets a null key, and Invoke wraps that
        ' NullReferenceException in a TargetInvocationException.
        Registry.LocalMachine.DeleteSubKeyTree(ColorKey)
        Try
            Using form As New Form1()
                Dim ex = Assert.Throws(Of TargetInvocationException)(Sub() Raise(FormControl(form, "P1"), "OnClick", EventArgs.Empty))
                Assert.IsType(Of NullReferenceException)(ex.InnerException)
            End Using
            ' The failed tap must not have recreated the key.
            Assert.Null(Registry.LocalMachine.OpenSubKey(ColorKey))
        Finally
            ' Runs even when an assertion fails, so later tests still find the key, though its old
            ' values are gone.
            Registry.LocalMachine.CreateSubKey(ColorKey).Close()
        End Try
    End Sub

End Class
