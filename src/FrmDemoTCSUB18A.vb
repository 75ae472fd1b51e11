' Drives one TC/USB-18A module at board address 1 from a Windows form. The open button parses the
' serial number, opens the module and reads its versions. Only on success does it start timer1 and
' mark the module open, so that closing the form later releases it. Each timer tick calls Refresh,
' then reads the digital input word, eight counters and four analog inputs into the display. The
' S1 to S4 buttons toggle bits in the shared D_output byte and write the whole byte, and the two
' analog controls write output voltages; each write is followed by a Refresh.
Public Partial Class FrmDemoTCSUB18A

#Region "Private Members"

    ''' <summary>
    ''' Shadow of the four digital outputs: bits 0 to 3 stand for S1 to S4. The whole byte is
    ''' written on every toggle, so the other outputs keep their state.
    ''' </summary>
    Private D_output As Byte = 0
    ''' <summary>
    ''' Return code of the last module call; only the open handler inspects it, where 0 means
    ''' success.
    ''' </summary>
    Private err18A As Integer = 0

    ''' <summary>
    ''' Set only when OpenN returned 0, so FormClosing calls Close only for a module that was
    ''' opened.
    ''' </summary>
    Private ModuleOpened As Boolean = False

#End Region

#Region "Form Functions"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmDemoTCSUB18A_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Toggles S1 and shows its state by swapping the button colour between Lime and Green. The
    ''' colour flips from its current value, not from D_output.
    ''' </summary>
    Private Sub Btn_S1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S1.Click
        ' Flips only S1's bit, e.g. 5 (S1 and S3 on) Xor 1 gives 4; the value stays within 0 to 15.
        D_output = D_output Xor 1
        err18A = TCUSB18A.TCUSB18A_Output(1, D_output)
        TCUSB18A.TCUSB18A_Refresh(1)
        If Btn_S1.BackColor = Color.Lime Then
            Btn_S1.BackColor = Color.Green
        Else
            Btn_S1.BackColor = Color.Lime
        End If
    End Sub

    Private Sub Btn_S2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S2.Click
        ' Same pattern as S1 with bit value 2; S3 and S4 use 4 and 8.
        D_output = D_output Xor 2
        err18A = TCUSB18A.TCUSB18A_Output(1, D_output)
        TCUSB18A.TCUSB18A_Refresh(1)
        If Btn_S2.BackColor = Color.Lime Then
            Btn_S2.BackColor = Color.Green
        Else
            Btn_S2.BackColor = Color.Lime
        End If
    End Sub

    Private Sub Btn_S3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S3.Click
        D_output = D_output Xor 4
        err18A = TCUSB18A.TCUSB18A_Output(1, D_output)
        TCUSB18A.TCUSB18A_Refresh(1)
        If Btn_S3.BackColor = Color.Lime Then
            Btn_S3.BackColor = Color.Green
        Else
            Btn_S3.BackColor = Color.Lime
        End If
    End Sub

    Private Sub Btn_S4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_S4.Click
        D_output = D_output Xor 8
        err18A = TCUSB18A.TCUSB18A_Output(1, D_output)
        TCUSB18A.TCUSB18A_Refresh(1)
        If Btn_S4.BackColor = Color.Lime Then
            Btn_S4.BackColor = Color.Green
        Else
            Btn_S4.BackColor = Color.Lime
        End If
    End Sub

    ''' <summary>
    ''' Opens the module named by the serial number typed in Txt_serie, always at board address 1.
    ''' </summary>
    Private Sub ButtonOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOpen.Click
        Dim serialn As UInt32 = &H0
        Dim BADR As Integer = 1
        Dim firmwareversion As Byte = 0
        Dim dllversion As Byte = 0
        ' CUInt throws if the text is no number within the UInt32 range; that is reported as a
        ' wrong serial number and the form stays open for another try.
        Try
            serialn = CUInt(Txt_serie.Text)
        Catch
            MessageBox.Show("Numero de serie incorrect")
            Exit Sub
        End Try
        err18A = TCUSB18A.TCUSB18A_OpenN(BADR, serialn)
        If err18A = 0 Then
            ModuleOpened = True
            ' The serial is zero-padded to eight digits, e.g. 1234 shows as SN: 00001234.
            LabelSN.Text = "SN: " + serialn.ToString("00000000")
            TCUSB18A.TCUSB18A_Refresh(BADR)
            err18A = TCUSB18A.TCUSB18A_Version(BADR, firmwareversion, dllversion)
            LabelVersion.Text = "Version DLL: " + dllversion.ToString() + " Version Firmware: " + firmwareversion.ToString()
            ' Polling starts only here, and the button is disabled so the module cannot be opened
            ' twice.
            timer1.Enabled = True
            ButtonOpen.Enabled = False
        Else
            ModuleOpened = False
            ' Codes 1 to 4 each get a message; any other nonzero code closes the form with no
            ' message.
            If err18A = 1 Then
                MessageBox.Show("Numero de serie incorrect")
            End If
            If err18A = 2 Then
                MessageBox.Show("N° de module incorrect")
            End If
            If err18A = 3 Then
                MessageBox.Show("Pas de module TC/USB-18A détecté")
            End If
            If err18A = 4 Then
                MessageBox.Show("Module non initialisé")
            End If
            ' Closing runs FormClosing with ModuleOpened False, so no Close is sent for the failed
            ' open.
            Me.Close()


        End If
    End Sub

    ''' <summary>
    ''' The address 1 passed to Close must match the BADR used when opening.
    ''' </summary>
    Private Sub FrmDemoTCSUB18A_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        If ModuleOpened Then
            TCUSB18A.TCUSB18A_Close(1)
        End If
    End Sub

    ''' <summary>
    ''' Runs only after a successful open, since timer1 is enabled nowhere else.
    ''' </summary>
    Private Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer1.Tick
        Dim inputs As UInt32 = &H0
        Dim volts As Double = 0.0
        Const BADR As Integer = 1
        Dim count As Byte = 0

        ' Refresh is called before the reads, as in the open handler before Version.
        TCUSB18A.TCUSB18A_Refresh(BADR)
        TCUSB18A.TCUSB18A_Input(BADR, inputs)
        ' count is a Byte reused for each counter, so a count shows as 0 to 255.
        TCUSB18A.TCUSB18A_Counter(BADR, 1, count)
        Txt_E1.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 2, count)
        Txt_E2.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 3, count)
        Txt_E3.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 4, count)
        Txt_E4.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 5, count)
        Txt_E5.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 6, count)
        Txt_E6.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 7, count)
        Txt_E7.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_Counter(BADR, 8, count)
        Txt_E8.Text = Convert.ToString(count)
        TCUSB18A.TCUSB18A_AnaInVolts(BADR, 1, volts)
        ' Voltages show with two decimals, e.g. 3.456 shows as 3.46.
        LabelTxt_Ana1.Text = volts.ToString("0.00")
        TCUSB18A.TCUSB18A_AnaInVolts(BADR, 2, volts)
        LabelTxt_Ana2.Text = volts.ToString("0.00")
        TCUSB18A.TCUSB18A_AnaInVolts(BADR, 3, volts)
        LabelTxt_Ana3.Text = volts.ToString("0.00")
        TCUSB18A.TCUSB18A_AnaInVolts(BADR, 4, volts)
        LabelTxt_Ana4.Text = volts.ToString("0.00")
        ' Bits 0 to 7 of inputs light E1 to E8, e.g. inputs = 5 turns E1 and E3 Lime and leaves
        ' the others Green.
        If (inputs And 1) > 0 Then
            Btn_E1.BackColor = Color.Lime
        Else
            Btn_E1.BackColor = Color.Green
        End If
        If (inputs And 2) > 0 Then
            Btn_E2.BackColor = Color.Lime
        Else
            Btn_E2.BackColor = Color.Green
        End If
        If (inputs And 4) > 0 Then
            Btn_E3.BackColor = Color.Lime
        Else
            Btn_E3.BackColor = Color.Green
        End If
        If (inputs And 8) > 0 Then
            Btn_E4.BackColor = Color.Lime
        Else
            Btn_E4.BackColor = Color.Green
        End If
        If (inputs And 16) > 0 Then
            Btn_E5.BackColor = Color.Lime
        Else
            Btn_E5.BackColor = Color.Green
        End If
        If (inputs And 32) > 0 Then
            Btn_E6.BackColor = Color.Lime
        Else
            Btn_E6.BackColor = Color.Green
        End If
        If (inputs And 64) > 0 Then
            Btn_E7.BackColor = Color.Lime
        Else
            Btn_E7.BackColor = Color.Green
        End If
        If (inputs And 128) > 0 Then
            Btn_E8.BackColor = Color.Lime
        Else
            Btn_E8.BackColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Sends the control's value as the voltage of analog output 1 at address 1, then calls
    ''' Refresh; Btn_Ana2 does the same for output 2.
    ''' </summary>
    Private Sub Btn_Ana1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Ana1.ValueChanged
        TCUSB18A.TCUSB18A_AnaOutVolts(1, 1, Btn_Ana1.Value)
        TCUSB18A.TCUSB18A_Refresh(1)
    End Sub

    Private Sub Btn_Ana2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_Ana2.ValueChanged
        TCUSB18A.TCUSB18A_AnaOutVolts(1, 2, Btn_Ana2.Value)
        TCUSB18A.TCUSB18A_Refresh(1)
    End Sub

#End Region

End Class
