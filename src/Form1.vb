' Each tap on one of the P1 to P15 controls or on a listed link writes one integer to the BaseHue
' value under HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Color. The P1 to P15 Click handlers each write
' a fixed number. The shared link handler instead reads the number from the tapped link's text.
' Every write opens the key into the shared regKey field, sets the value and closes the key within
' the same handler, so no handle is kept between taps. Separate MouseDown and MouseUp handlers
' give press feedback by colour only. Button3 closes the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls. LinkLabel9 to
    ''' LinkLabel26 and LinkLabel36 to LinkLabel38 all feed the single LinkLabel_Click handler, so
    ''' adding a link means adding it both here and to that Handles list.
    ''' </summary>
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel37 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel38 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RB1 As System.Windows.Forms.TrackBar
    Friend WithEvents LL1 As System.Windows.Forms.Label
    Friend WithEvents LL6 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LL4 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LL3 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LL2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CSC As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LL8 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LL7 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CBG2 As System.Windows.Forms.RadioButton
    Friend WithEvents CBG1 As System.Windows.Forms.RadioButton
    Friend WithEvents LL5 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shared by every Click handler. Each one assigns it a freshly opened writable key and closes
    ''' it before returning normally, so the field holds an open key only for the span of one
    ''' handler and its value afterwards is a closed key.
    ''' </summary>
    Private regKey As Microsoft.Win32.RegistryKey

    Private Sub P1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1.Click


        ' Passing True asks for write access, which SetValue needs. OpenSubKey returns Nothing
        ' when the subkey does not exist, so the key must already be present for the SetValue call
        ' to work.
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' An Integer argument is stored as a DWORD. P1 writes 0, the lowest value any fixed
        ' handler writes.
        regKey.SetValue("BaseHue", 0)

        ' Close flushes the modified key and releases its handle before the next tap reopens the
        ' shared field.
        regKey.Close()

    End Sub

    ''' <summary>
    ''' Press feedback: the control turns RoyalBlue while the mouse button is held down. The
    ''' registry is written only by the Click handler, never by this one.
    ''' </summary>
    Private Sub P1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseDown

        P1.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P1.MouseUp


        ' The colour is reset to White rather than to a remembered colour. Any other starting
        ' BackColor is therefore replaced after the first press.
        P1.BackColor = Color.White

    End Sub

    Private Sub P2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2.Click

        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' P2 writes 30, and P3 then jumps to 256. The values step evenly only from P3 onward.
        regKey.SetValue("BaseHue", 30)

        regKey.Close()

    End Sub

    Private Sub P2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P2.MouseDown

        P2.BackColor = Color.RoyalBlue

    End Sub

    Private Sub P2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P2.MouseUp


        P2.BackColor = Color.White


    End Sub

    Private Sub P3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P3.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' 256 starts an even run in which each following handler adds 10. Pn writes 256 + 10 × (n
        ' − 3) for n from 3 to 15; for example, P4 gives 256 + 10 × 1 = 266.
        regKey.SetValue("BaseHue", 256)

        regKey.Close()

    End Sub

    Private Sub P3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P3.MouseDown

        P3.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P3.MouseUp

        P3.BackColor = Color.White


    End Sub

    Private Sub P4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P4.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        regKey.SetValue("BaseHue", 266)

        regKey.Close()

    End Sub

    Private Sub P4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P4.MouseDown

        P4.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P4.MouseUp

        P4.BackColor = Color.White


    End Sub

    Private Sub P5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P5.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        regKey.SetValue("BaseHue", 276)

        regKey.Close()

    End Sub

    Private Sub P5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P5.MouseDown

        ' Same press pair as P1. MouseDown and MouseUp change only BackColor, so a press that is
        ' dragged off the control still recolours it without writing anything.
        P5.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P5_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P5.MouseUp


        P5.BackColor = Color.White

    End Sub

    Private Sub P6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P6.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' From the run rule, P6 gives 256 + 10 × (6 − 3) = 286.
        regKey.SetValue("BaseHue", 286)

        regKey.Close()

    End Sub

    Private Sub P6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P6.MouseDown

        P6.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P6_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P6.MouseUp


        P6.BackColor = Color.White


    End Sub

    Private Sub P7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P7.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' P7 gives 256 + 10 × 4 = 296. Changing one handler's number breaks the even spacing that
        ' the links continue.
        regKey.SetValue("BaseHue", 296)

        regKey.Close()

    End Sub

    Private Sub P7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P7.MouseDown

        P7.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P7_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P7.MouseUp


        P7.BackColor = Color.White

    End Sub

    Private Sub P8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P8.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        regKey.SetValue("BaseHue", 306)

        regKey.Close()

    End Sub

    Private Sub P8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P8.MouseDown

        P8.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P8.MouseUp

        P8.BackColor = Color.White


    End Sub

    Private Sub P9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P9.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' P9 gives 256 + 10 × 6 = 316.
        regKey.SetValue("BaseHue", 316)

        regKey.Close()

    End Sub

    Private Sub P9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P9.MouseDown

        P9.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P9_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P9.MouseUp


        P9.BackColor = Color.White

    End Sub

    Private Sub P10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P10.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        regKey.SetValue("BaseHue", 326)

        regKey.Close()

    End Sub

    Private Sub P10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P10.MouseDown

        P10.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P10_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P10.MouseUp


        P10.BackColor = Color.White

    End Sub

    Private Sub P11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P11.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        regKey.SetValue("BaseHue", 336)

        regKey.Close()

    End Sub

    Private Sub P11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P11.MouseDown

        P11.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P11_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P11.MouseUp


        P11.BackColor = Color.White

    End Sub

    Private Sub P12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P12.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' P12 gives 256 + 10 × 9 = 346.
        regKey.SetValue("BaseHue", 346)

        regKey.Close()

    End Sub

    Private Sub P12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P12.MouseDown

        P12.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P12_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P12.MouseUp


        P12.BackColor = Color.White

    End Sub

    Private Sub P13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P13.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' P13 gives 256 + 10 × 10 = 356.
        regKey.SetValue("BaseHue", 356)

        regKey.Close()

    End Sub

    Private Sub P13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P13.MouseDown

        P13.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P13_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P13.MouseUp

        P13.BackColor = Color.White


    End Sub

    Private Sub P14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P14.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        regKey.SetValue("BaseHue", 366)

        regKey.Close()

    End Sub

    Private Sub P14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P14.MouseDown

        P14.BackColor = Color.RoyalBlue

    End Sub

    Private Sub P14_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P14.MouseUp

        P14.BackColor = Color.White

    End Sub

    Private Sub P15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles P15.Click


        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' P15 gives 256 + 10 × 12 = 376, the highest number any fixed handler writes.
        regKey.SetValue("BaseHue", 376)

        regKey.Close()

    End Sub

    Private Sub P15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P15.MouseDown

        P15.BackColor = Color.RoyalBlue


    End Sub

    Private Sub P15_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles P15.MouseUp

        ' The same reset to White closes the last press pair. Every P handler pair uses the same
        ' RoyalBlue and White colours.
        P15.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' The links carry the run on past P15, from 386 up by ten. A tap follows the swatches' open,
    ''' write and close sequence and writes the hue that the tapped link shows.
    ''' </summary>
    Private Sub LinkLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel9.Click, LinkLabel10.Click, LinkLabel11.Click, LinkLabel12.Click, LinkLabel13.Click, LinkLabel14.Click, LinkLabel15.Click, LinkLabel16.Click, LinkLabel17.Click, LinkLabel18.Click, LinkLabel19.Click, LinkLabel20.Click, LinkLabel21.Click, LinkLabel22.Click, LinkLabel23.Click, LinkLabel24.Click, LinkLabel25.Click, LinkLabel26.Click, LinkLabel36.Click, LinkLabel37.Click, LinkLabel38.Click

        ' sender identifies which of the listed links was tapped. The cast on the next line holds
        ' because only LinkLabel events are wired to this handler.
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Color", True)

        ' CInt parses the link's Text, so each link's text must read as a number within Integer
        ' range. Empty or non-numeric text makes CInt throw InvalidCastException, and the Close
        ' below is then skipped. A decimal string is rounded half to even, so "386.5" would write
        ' 386.
        regKey.SetValue("BaseHue", CInt(CType(sender, System.Windows.Forms.LinkLabel).Text))

        ' Closing here matches the P handlers, so a link tap leaves regKey in the same closed
        ' state as a P tap.
        regKey.Close()

    End Sub

    ''' <summary>
    ''' On the device the title-bar X only hides the program, so Exit is its way out.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' No registry cleanup is needed first, because each Click handler has already closed
        ' regKey on its normal path before returning.
        Me.Close()

    End Sub

End Class
