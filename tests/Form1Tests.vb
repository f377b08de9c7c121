Imports System.Reflection
Imports Microsoft.Win32
Imports Xunit

' Drives the real Form1 as the program builds it, against Mono's file registry at MONO_REGISTRY_PATH
' (test.sh points it at a fresh copy of stubs/registry).
Public Class Form1Tests

    Private Const ColorKey As String = "SOFTWARE\Microsoft\Color"

    Private Shared Function Swatch(form As Form1, name As String) As PictureBox
        Return CType(GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), PictureBox)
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
        Registry.SetValue("HKEY_LOCAL_MACHINE\" & ColorKey, "BaseHue", -1)
        Using form As New Form1()
            Raise(Swatch(form, name), "OnClick", EventArgs.Empty)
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
            Dim p = Swatch(form, name)
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            Raise(p, "OnMouseDown", press)
            Assert.Equal(Color.RoyalBlue, p.BackColor)
            Raise(p, "OnMouseUp", press)
            Assert.Equal(Color.White, p.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub TapWithoutTheColorKeyThrowsAndWritesNothing()
        Registry.LocalMachine.DeleteSubKeyTree(ColorKey)
        Try
            Using form As New Form1()
                Dim ex = Assert.Throws(Of TargetInvocationException)(Sub() Raise(Swatch(form, "P1"), "OnClick", EventArgs.Empty))
                Assert.IsType(Of NullReferenceException)(ex.InnerException)
            End Using
            Assert.Null(Registry.LocalMachine.OpenSubKey(ColorKey))
        Finally
            Registry.LocalMachine.CreateSubKey(ColorKey).Close()
        End Try
    End Sub

End Class
