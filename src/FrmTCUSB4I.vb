''' <summary>
''' Drives one TC/USB-4I module from a form. The Open button opens module 1 by the serial number
''' typed in. If that works, it starts a timer whose ticks refresh the module and show four
''' positions, four latched positions, the current and latched times, the latch input and four bits
''' for each channel as coloured panels. The other buttons send latch and reset commands to module
''' 1. ModuleOpened is the shared state: it is set only after a successful open, the timer and close
''' handler check it, and the form calls Close only when it is True.
''' </summary>
Public Class FrmTCUSB4I

    Dim D_output As Byte = 0
    ''' <summary>
    ''' Holds the last return code from the open and version calls; 0 means success, and 1 to 4 pick
    ''' the error message shown.
    ''' </summary>
    Dim err As Integer = 0  'err return code
    ''' <summary>
    ''' Becomes True only when OpenN returns 0. The timer polling and the closing handler both check
    ''' it.
    ''' </summary>
    Dim ModuleOpened As Boolean = False

    Private Sub buttonOpen_Click(sender As System.Object, e As System.EventArgs) Handles buttonOpen.Click
        ' open driver and module 1 by S/N
        Dim sn As UInt32 = 0  ' serial number
        Dim numero As Integer = 1 ' module number
        Dim Vers As Byte = 0
        Dim VersFirm As Byte = 0

        ' The text is converted to UInt32 implicitly. Empty, non-numeric, negative or too-large
        ' text is reported as an incorrect serial number, and the open is not tried.
        Try
            sn = TextBoxSN.Text
        Catch ex As Exception
            MessageBox.Show("Numero de serie incorrect")
            Exit Sub
        End Try
        ' Only code 0 is treated as success.
        err = TCUSB4I.TCUSB4I_OpenN(numero, sn)
        If err = 0 Then ' if success open module
            ModuleOpened = True
            ' The serial is padded to eight digits, so 1234 shows as "SN: 00001234".
            labelSN.Text = "SN: " + sn.ToString("00000000")
            ' The other handlers pass module 1 directly, so they only match while numero stays 1.
            TCUSB4I.TCUSB4I_Refresh(numero)
            err = TCUSB4I.TCUSB4I_Version(numero, VersFirm, Vers)
            labelVersion.Text = "Version DLL: " + Vers.ToString + " Version Firmware: " + VersFirm.ToString
            ' Polling starts only after a successful open. Disabling the button stops OpenN from
            ' being called a second time on the same form.
            timer1.Enabled = True
            buttonOpen.Enabled = False
        Else
            ModuleOpened = False
            ' Codes 1 to 4 each show their own message. Any other nonzero code shows nothing, but
            ' the form still closes.
            If err = 1 Then
                MessageBox.Show("Numero de serie incorrect")
            End If
            If err = 2 Then
                MessageBox.Show("N° de module incorrect")
            End If
            If err = 3 Then
                MessageBox.Show("Pas de module TC/USB-4I détecté")
            End If
            If err = 4 Then
                MessageBox.Show("Module non initialisé")
            End If
            ' Closing here raises FormClosing while ModuleOpened is False, so TCUSB4I_Close is not
            ' called for a module that never opened.
            Me.Close()
        End If

    End Sub

    Private Sub buttonLatch_Click(sender As System.Object, e As System.EventArgs) Handles buttonLatch.Click
        TCUSB4I.TCUSB4I_Latch(1)
    End Sub

    Private Sub buttonRazLatch_Click(sender As System.Object, e As System.EventArgs) Handles buttonRazLatch.Click
        TCUSB4I.TCUSB4I_RAZLatch(1)
    End Sub

    Private Sub buttonRazP1_Click(sender As System.Object, e As System.EventArgs) Handles buttonRazP1.Click
        ' The reset buttons pass 1, 2, 4 and 8 for P1 to P4, one bit per button. The position and
        ' status reads use channel numbers 1 to 4 instead.
        TCUSB4I.TCUSB4I_RAZPos(1, 1)
    End Sub

    Private Sub buttonRazP2_Click(sender As System.Object, e As System.EventArgs) Handles buttonRazP2.Click
        TCUSB4I.TCUSB4I_RAZPos(1, 2)
    End Sub

    Private Sub buttonRazP3_Click(sender As System.Object, e As System.EventArgs) Handles buttonRazP3.Click
        ' P3 passes 4 here, while its position is read as channel 3 in the timer.
        TCUSB4I.TCUSB4I_RAZPos(1, 4)
    End Sub

    Private Sub buttonRazP4_Click(sender As System.Object, e As System.EventArgs) Handles buttonRazP4.Click
        TCUSB4I.TCUSB4I_RAZPos(1, 8)
    End Sub

    Private Sub timer1_Tick(sender As System.Object, e As System.EventArgs) Handles timer1.Tick
        Dim pos As Integer = 0
        Dim stc1 As Byte = 0 ' Etat entree courante
        Dim stl1 As Byte = 0 ' Etat entree latchée
        Dim time As UInt32 = 0

        ' Every read in the tick is skipped until an open has succeeded.
        If ModuleOpened Then

            TCUSB4I.TCUSB4I_Refresh(1)  ' One USB read ( very important to be run each Timer Interrupt )
            ' The same pos variable is reused for all eight position reads. Each label is set
            ' straight after its own read.
            TCUSB4I.TCUSB4I_Pos(1, 1, pos)
            ' The 12-digit format pads with zeros, so 42 shows as "000000000042" and -42 as
            ' "-000000000042".
            labelPos1.Text = pos.ToString("000000000000")
            TCUSB4I.TCUSB4I_Pos(1, 2, pos)
            labelPos2.Text = pos.ToString("000000000000")
            TCUSB4I.TCUSB4I_Pos(1, 3, pos)
            labelPos3.Text = pos.ToString("000000000000")
            TCUSB4I.TCUSB4I_Pos(1, 4, pos)
            labelPos4.Text = pos.ToString("000000000000")

            TCUSB4I.TCUSB4I_PosLatch(1, 1, pos)
            labelPosLat1.Text = pos.ToString("000000000000")
            TCUSB4I.TCUSB4I_PosLatch(1, 2, pos)
            labelPosLat2.Text = pos.ToString("000000000000")
            TCUSB4I.TCUSB4I_PosLatch(1, 3, pos)
            labelPosLat3.Text = pos.ToString("000000000000")
            TCUSB4I.TCUSB4I_PosLatch(1, 4, pos)
            labelPosLat4.Text = pos.ToString("000000000000")

            ' A UInt32 has at most 10 digits (4294967295), so the 12-digit time display always
            ' starts with at least two zeros.
            TCUSB4I.TCUSB4I_Time(1, time)
            labelTime.Text = time.ToString("000000000000")
            TCUSB4I.TCUSB4I_TimeLatch(1, time)
            labelTimeLatch.Text = time.ToString("000000000000")

            TCUSB4I.TCUSB4I_InputLE(1, stl1)
            ' Only a value of exactly 1 lights the latch panel; any other value shows dark green.
            If (stl1 = 1) Then
                panelLatch.BackColor = Color.Lime
            Else
                panelLatch.BackColor = Color.Green
            End If

            TCUSB4I.TCUSB4I_Status(1, 1, stc1)             ' 4 Voies Entrées
            If (stc1 And 1) = 1 Then
                panelI1.BackColor = Color.Lime
            Else
                panelI1.BackColor = Color.Green
            End If
            If (stc1 And 2) = 2 Then
                panelZ1.BackColor = Color.Lime
            Else
                panelZ1.BackColor = Color.Green
            End If
            If (stc1 And 4) = 4 Then
                panelB1.BackColor = Color.Lime
            Else
                panelB1.BackColor = Color.Green
            End If
            If (stc1 And 8) = 8 Then
                panelA1.BackColor = Color.Lime
            Else
                panelA1.BackColor = Color.Green
            End If
            TCUSB4I.TCUSB4I_Status(1, 2, stc1)             ' 4 Voies Entrées
            If (stc1 And 1) = 1 Then
                panelI2.BackColor = Color.Lime
            Else
                panelI2.BackColor = Color.Green
            End If
            If (stc1 And 2) = 2 Then
                panelZ2.BackColor = Color.Lime
            Else
                panelZ2.BackColor = Color.Green
            End If
            If (stc1 And 4) = 4 Then
                panelB2.BackColor = Color.Lime
            Else
                panelB2.BackColor = Color.Green
            End If
            If (stc1 And 8) = 8 Then
                panelA2.BackColor = Color.Lime
            Else
                panelA2.BackColor = Color.Green
            End If
            TCUSB4I.TCUSB4I_Status(1, 3, stc1)             ' 4 Voies Entrées
            If (stc1 And 1) = 1 Then
                panelI3.BackColor = Color.Lime
            Else
                panelI3.BackColor = Color.Green
            End If
            If (stc1 And 2) = 2 Then
                panelZ3.BackColor = Color.Lime
            Else
                panelZ3.BackColor = Color.Green
            End If
            If (stc1 And 4) = 4 Then
                panelB3.BackColor = Color.Lime
            Else
                panelB3.BackColor = Color.Green
            End If
            If (stc1 And 8) = 8 Then
                panelA3.BackColor = Color.Lime
            Else
                panelA3.BackColor = Color.Green
            End If
            TCUSB4I.TCUSB4I_Status(1, 4, stc1)             ' 4 Voies Entrées
            If (stc1 And 1) = 1 Then
                panelI4.BackColor = Color.Lime
            Else
                panelI4.BackColor = Color.Green
            End If
            If (stc1 And 2) = 2 Then
                panelZ4.BackColor = Color.Lime
            Else
                panelZ4.BackColor = Color.Green
            End If
            If (stc1 And 4) = 4 Then
                panelB4.BackColor = Color.Lime
            Else
                panelB4.BackColor = Color.Green
            End If
            If (stc1 And 8) = 8 Then
                panelA4.BackColor = Color.Lime
            Else
                panelA4.BackColor = Color.Green
            End If
        End If
    End Sub

    Private Sub FrmTCUSB4I_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Close is sent only when the open succeeded, which covers both the user closing the form
        ' and the Me.Close call after a failed open.
        If ModuleOpened Then
            TCUSB4I.TCUSB4I_Close(1)
        End If
    End Sub
End Class
