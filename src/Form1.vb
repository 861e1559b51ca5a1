' Runs a serial-port link from a Windows form. The user picks a COM port and opens it, and each
' button or check box then writes a single command character. A background thread reads reply
' bytes one at a time. The reader thread and the form share the port, the continua flag that keeps
' the reader looping, and RisposteRS232, where the reader leaves the last nonzero byte. Timer1
' polls that field on the UI thread, shows the byte and maps certain letters onto the ChkPuls
' check boxes, while Stop and form closing clear continua, wait for the reader and close the port.
Imports System.IO.Ports
Imports System.Threading

Public Class Form1

    ''' <summary>
    ''' Shared by the UI handlers and the static Read loop. It is created once in Form1_Load and
    ''' reconfigured and reopened by BtnStart, so every handler assumes Load has already run.
    ''' </summary>
    Private Shared _serialPort As SerialPort


    ''' <summary>
    ''' A Thread object can be started only once, so BtnStart replaces this instance whenever it has
    ''' already been started. Stop and FormClosing join whichever instance is current.
    ''' </summary>
    Dim readThread As New Thread(AddressOf Read)
    Private Shared stop_invio As Boolean = False
    ''' <summary>
    ''' Loop condition of Read. It is set False by Stop, by closing the form and by Start before
    ''' reopening, and set True just before a reader thread starts. The reader checks it only
    ''' between reads, so it notices a change at most about one read timeout later.
    ''' </summary>
    Private Shared continua As Boolean = True
    ''' <summary>
    ''' Mailbox between the reader thread and Timer1. The reader writes each nonzero byte here,
    ''' overwriting any value the timer has not yet taken, and the timer treats zero as "nothing
    ''' new", so a received byte of value zero is never shown.
    ''' </summary>
    Private Shared RisposteRS232 As Integer

    ''' <summary>
    ''' The reader is joined before Close so the port is not closed under a thread still looping on
    ''' it. Because Read times out after 500 ms and then rechecks continua, Join returns within
    ''' roughly that time.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        continua = False
        If _serialPort.IsOpen = True Then
            readThread.Join()
            _serialPort.Close()
        End If
    End Sub
    ''' <summary>
    ''' Builds the port with fixed defaults (COM1, 115200 baud, 8 data bits, no parity, one stop
    ''' bit, no handshake, 500 ms timeouts) and enables the port radio buttons that match ports on
    ''' the machine. The port is not opened here; that waits for BtnStart. An exception anywhere in
    ''' the setup shows the single error message and leaves the remaining settings unapplied.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The two numbers are the start index and length of the label text that becomes
            ' clickable. The link data is what the LinkClicked handlers pass to Process.Start.
            LinkLabel3.Links.Add(0, 32, "MAILTO:contact@relay-boardmaker.example")
            LinkLabel4.Links.Add(0, 28, "http://www.relaykits.example")

            _serialPort = New SerialPort()

            ' Each Set* helper prompts on the console and returns the default passed in when the
            ' reply is empty, so these lines normally apply exactly the literal values shown.
            _serialPort.PortName = SetPortName("COM1")

            Dim PortReale As String
            For Each PortReale In System.IO.Ports.SerialPort.GetPortNames()
                ' InStr returns the 1-based position of the digit string, or 0 when it is absent,
                ' so "> 1" accepts a match anywhere after the first character. Matching is by
                ' substring, not by exact port number. For "COM12", "1", "2" and "12" are found at
                ' positions 4, 5 and 4, which enables RadioButton1, RadioButton2 and
                ' RadioButton12.
                If InStr(PortReale, "1") > 1 Then
                    RadioButton1.Enabled = True
                End If
                If InStr(PortReale, "2") > 1 Then
                    RadioButton2.Enabled = True
                End If
                If InStr(PortReale, "3") > 1 Then
                    RadioButton3.Enabled = True
                End If
                If InStr(PortReale, "4") > 1 Then
                    RadioButton4.Enabled = True
                End If
                If InStr(PortReale, "5") > 1 Then
                    RadioButton5.Enabled = True
                End If
                If InStr(PortReale, "6") > 1 Then
                    RadioButton6.Enabled = True
                End If
                If InStr(PortReale, "7") > 1 Then
                    RadioButton7.Enabled = True
                End If
                If InStr(PortReale, "8") > 1 Then
                    RadioButton8.Enabled = True
                End If
                If InStr(PortReale, "9") > 1 Then
                    RadioButton9.Enabled = True
                End If
                If InStr(PortReale, "10") > 1 Then
                    RadioButton10.Enabled = True
                End If
                If InStr(PortReale, "11") > 1 Then
                    RadioButton11.Enabled = True
                End If
                If InStr(PortReale, "12") > 1 Then
                    RadioButton12.Enabled = True
                End If
            Next
            _serialPort.BaudRate = SetPortBaudRate(115200)
            _serialPort.Parity = SetPortParity(Parity.None)
            _serialPort.DataBits = SetPortDataBits(8)
            _serialPort.StopBits = SetPortStopBits(StopBits.One)
            _serialPort.Handshake = SetPortHandshake(Handshake.None)

            ' Read and Write give up after 500 ms with a TimeoutException, and Read relies on this
            ' to wake regularly and recheck continua.
            _serialPort.ReadTimeout = 500
            _serialPort.WriteTimeout = 500

        Catch ex As Exception
            MessageBox.Show("Impossibile eseguire il programma, verificare l'installazione del Framework sul PC, contattare contact@relay-boardmaker.example")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on readThread. Each pass asks for one byte, and a timeout is swallowed so the loop
    ''' simply tries again. The thread ends only when continua turns False or another exception
    ''' leaves the loop. Only the first element of the buffer is ever filled.
    ''' </summary>
    Public Shared Sub Read()
        While continua

            Try
                Dim message(10) As Byte


                ' Blocks until at least one byte is available or the timeout throws. With a count
                ' of 1, a successful call returns 1 and message(0) holds the byte.
                Dim numero_byte_letti As Integer = _serialPort.Read(message, 0, 1)

                If numero_byte_letti >= 1 Then
                    ' A zero byte is dropped because zero in RisposteRS232 tells Timer1_Tick that
                    ' no reply is waiting. A received 0x53, for example, is stored as 83.
                    If message(0) >= 1 Then
                        RisposteRS232 = message(0)

                    End If
                End If

            Catch ex As TimeoutException
            Catch ex As Exception
                ' The port failed or was closed under the reader: the loop ends here, and Stop and
                ' closing the form still work.
                Exit While
            End Try


        End While
    End Sub

    ''' <summary>
    ''' Prints the available ports and the default, then reads one console line. VB's string =
    ''' treats both Nothing and an empty line as equal to "", so the default name is returned when
    ''' ReadLine yields Nothing or the user just presses Enter. Any other text is returned as typed
    ''' and is not checked against the listed ports.
    ''' </summary>
    Public Shared Function SetPortName(ByVal defaultPortName As String) As String

        Dim portName As String

        Console.WriteLine("Available Ports:")
        For Each portName In SerialPort.GetPortNames()
            Console.WriteLine("   {0}", portName)
        Next

        Console.Write("COM port({0}): ", defaultPortName)
        portName = Console.ReadLine()

        If portName = "" Then
            portName = defaultPortName
        End If
        Return portName
    End Function

    ''' <summary>
    ''' Same prompt-and-default pattern as SetPortName. Integer.Parse throws a FormatException for
    ''' non-numeric input, which in Form1_Load lands in its catch block.
    ''' </summary>
    Public Shared Function SetPortBaudRate(ByVal defaultPortBaudRate As Integer) As Integer

        Dim baudRate As String

        Console.Write("Baud Rate({0}): ", defaultPortBaudRate)
        baudRate = Console.ReadLine()

        If baudRate = "" Then
            baudRate = defaultPortBaudRate.ToString()
        End If

        Return Integer.Parse(baudRate)
    End Function
    ''' <summary>
    ''' The Parity member names are listed so that the typed reply can be parsed back with
    ''' Enum.Parse, which throws ArgumentException for an unknown name. The default's ToString gives
    ''' its member name, for example "None", which parses back to the same value.
    ''' </summary>
    Public Shared Function SetPortParity(ByVal defaultPortParity As Parity) As Parity

        Dim parityName As String

        Console.WriteLine("Available Parity options:")
        For Each parityName In [Enum].GetNames(GetType(Parity))
            Console.WriteLine("   {0}", parityName)
        Next

        Console.Write("Parity({0}):", defaultPortParity.ToString())
        parityName = Console.ReadLine()

        If parityName = "" Then
            parityName = defaultPortParity.ToString()
        End If
        Return CType([Enum].Parse(GetType(Parity), parityName), Parity)
    End Function

    ''' <summary>
    ''' Integer version of the prompt. The reply is not range-checked here; the DataBits setter
    ''' decides whether it is accepted when Form1_Load assigns it.
    ''' </summary>
    Public Shared Function SetPortDataBits(ByVal defaultPortDataBits As Integer) As Integer

        Dim dataBits As String

        Console.Write("Data Bits({0}): ", defaultPortDataBits)
        dataBits = Console.ReadLine()

        If dataBits = "" Then
            dataBits = defaultPortDataBits.ToString()
        End If

        Return Integer.Parse(dataBits)
    End Function

    ''' <summary>
    ''' Works like SetPortParity for the StopBits enum; the default One round-trips through its name
    ''' "One".
    ''' </summary>
    Public Shared Function SetPortStopBits(ByVal defaultPortStopBits As StopBits) As StopBits

        Dim stopBitsName As String

        Console.WriteLine("Available Stop Bits options:")
        For Each stopBitsName In [Enum].GetNames(GetType(StopBits))
            Console.WriteLine("   {0}", stopBitsName)
        Next

        Console.Write("Stop Bits({0}):", defaultPortStopBits.ToString())
        stopBitsName = Console.ReadLine()

        If stopBitsName = "" Then
            stopBitsName = defaultPortStopBits.ToString()
        End If

        Return CType([Enum].Parse(GetType(StopBits), stopBitsName), StopBits)
    End Function
    ''' <summary>
    ''' Works like SetPortParity for the Handshake enum.
    ''' </summary>
    Public Shared Function SetPortHandshake(ByVal defaultPortHandshake As Handshake) As Handshake

        Dim handshakeName As String

        Console.WriteLine("Available Handshake options:")
        For Each handshakeName In [Enum].GetNames(GetType(Handshake))
            Console.WriteLine("   {0}", handshakeName)
        Next

        Console.Write("Handshake({0}):", defaultPortHandshake.ToString())
        handshakeName = Console.ReadLine()

        If handshakeName = "" Then
            handshakeName = defaultPortHandshake.ToString()
        End If

        Return CType([Enum].Parse(GetType(Handshake), handshakeName), Handshake)
    End Function

    ''' <summary>
    ''' Sends the text in TxtSend exactly as typed, with no line ending added. The IsOpen check,
    ''' repeated in every send handler below, turns a click with the port closed into a message
    ''' instead of the InvalidOperationException that Write raises on a closed port.
    ''' </summary>
    Private Sub Btn_invia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_invia.Click

        If _serialPort.IsOpen Then
            _serialPort.Write(TxtSend.Text)
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread, so the byte is taken from the shared field here rather than written
    ''' to the controls by the reader thread.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'Timer funzionante che quando vede la variabile del thread RisposteRs232 maggiore di zero 
        'provvede ad aggiornarali varie TextBox
        If RisposteRS232 > 0 Then
            ' The byte is taken and RisposteRS232 reset in one step, so a byte that the reader
            ' stores meanwhile waits for the next tick.
            Dim risposta As Integer = Interlocked.Exchange(RisposteRS232, 0)
            ' Assigning the Integer converts it to its decimal text, so byte 83 shows as "83".
            TxtRicevuto.Text = ""
            TxtRicevuto.Text = risposta
            ' Chr maps the byte code to its character: 83 gives "S", which checks ChkPuls1, and 84
            ' gives "T", which clears it.
            TxtChar.Text = Chr(risposta)
            ' The received letters come in pairs, one setting and one clearing each ChkPuls box:
            ' S/T, U/V, W/Y, J/K, Z/a, b/c, d/e and f/g. The comparison is case-sensitive, so "a"
            ' and "A" differ. Any other character is shown in the text boxes but changes no check
            ' box.
            If TxtChar.Text = "S" Then
                ChkPuls1.Checked = True
            End If
            If TxtChar.Text = "T" Then
                ChkPuls1.Checked = False
            End If
            If TxtChar.Text = "U" Then
                ChkPuls2.Checked = True
            End If
            If TxtChar.Text = "V" Then
                ChkPuls2.Checked = False
            End If
            If TxtChar.Text = "W" Then
                ChkPuls3.Checked = True
            End If
            If TxtChar.Text = "Y" Then
                ChkPuls3.Checked = False
            End If
            If TxtChar.Text = "J" Then
                ChkPuls4.Checked = True
            End If
            If TxtChar.Text = "K" Then
                ChkPuls4.Checked = False
            End If
            If TxtChar.Text = "Z" Then
                ChkPuls5.Checked = True
            End If
            If TxtChar.Text = "a" Then
                ChkPuls5.Checked = False
            End If
            If TxtChar.Text = "b" Then
                ChkPuls6.Checked = True
            End If
            If TxtChar.Text = "c" Then
                ChkPuls6.Checked = False
            End If
            If TxtChar.Text = "d" Then
                ChkPuls7.Checked = True
            End If
            If TxtChar.Text = "e" Then
                ChkPuls7.Checked = False
            End If
            If TxtChar.Text = "f" Then
                ChkPuls8.Checked = True
            End If
            If TxtChar.Text = "g" Then
                ChkPuls8.Checked = False
            End If
        End If
    End Sub

''' <summary>
''' An already open port may be reopened. It is closed first after continua is cleared, and DoEvents
''' lets pending UI messages run before Close.
''' </summary>
Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click


    If _serialPort.IsOpen = True Then
        continua = False
        System.Windows.Forms.Application.DoEvents()
        _serialPort.Close()
    End If

    ' Each checked radio button calls SetPortName with its COM name as default. If several are
    ' checked, the last one in this list wins. If none is checked, the name from Form1_Load or the
    ' previous Start is kept.
    If RadioButton1.Checked = True Then
        _serialPort.PortName = SetPortName("COM1")
    End If
    If RadioButton2.Checked = True Then
        _serialPort.PortName = SetPortName("COM2")
    End If
    If RadioButton3.Checked = True Then
        _serialPort.PortName = SetPortName("COM3")
    End If
    If RadioButton4.Checked = True Then
        _serialPort.PortName = SetPortName("COM4")
    End If
    If RadioButton5.Checked = True Then
        _serialPort.PortName = SetPortName("COM5")
    End If
    If RadioButton6.Checked = True Then
        _serialPort.PortName = SetPortName("COM6")
    End If
    If RadioButton7.Checked = True Then
        _serialPort.PortName = SetPortName("COM7")
    End If
    If RadioButton8.Checked = True Then
        _serialPort.PortName = SetPortName("COM8")
    End If
    If RadioButton9.Checked = True Then
        _serialPort.PortName = SetPortName("COM9")
    End If
    If RadioButton10.Checked = True Then
        _serialPort.PortName = SetPortName("COM10")
    End If

    If RadioButton11.Checked = True Then
        _serialPort.PortName = SetPortName("COM11")
    End If
    If RadioButton12.Checked = True Then
        _serialPort.PortName = SetPortName("COM12")
    End If
    Try
        _serialPort.Open()
    Catch ex As Exception
        ' A port that is busy or not present leaves the commands disabled, and Start may be pressed again.
        MessageBox.Show("Impossibile aprire la porta " & _serialPort.PortName)
        Exit Sub
    End Try
    ' Set only after a successful Open, so a failed open starts no thread.
    continua = True
    ' Starting a Thread that has already run throws ThreadStateException. Only the instance built
    ' with the form, still Unstarted, is reused, and every later Start gets a new Thread.
    If readThread.ThreadState <> ThreadState.Unstarted Then
        readThread = New Thread(AddressOf Read)
    End If
    readThread.Start()

    ' The command buttons become usable only while the port is open, and BtnStop clears exactly
    ' the same set of controls.
    Btn_invia.Enabled = True
    BtnStop.Enabled = True
    BtnStart.Enabled = False
    Btn_ON_rele1.Enabled = True
    Btn_ON_rele2.Enabled = True
    Btn_ON_rele3.Enabled = True
    Btn_ON_rele4.Enabled = True
    Btn_OFF_rele1.Enabled = True
    Btn_OFF_rele2.Enabled = True
    Btn_OFF_rele3.Enabled = True
    Btn_OFF_rele4.Enabled = True

    Button1.Enabled = True
    Button2.Enabled = True
    Button3.Enabled = True
    Button4.Enabled = True
    Button5.Enabled = True
    Button6.Enabled = True
    Button7.Enabled = True
    Button8.Enabled = True

    Btn_Leggi_puls1.Enabled = True
    Btn_Leggi_puls2.Enabled = True
    Button9.Enabled = True
    Button10.Enabled = True
    Button11.Enabled = True
    Button12.Enabled = True
    Button13.Enabled = True
    Button14.Enabled = True

End Sub

    ''' <summary>
    ''' The controls are disabled first, then the reader is stopped, and the port is closed only
    ''' after Join has returned.
    ''' </summary>
    Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        Btn_invia.Enabled = False
        BtnStop.Enabled = False
        BtnStart.Enabled = True
        Btn_ON_rele1.Enabled = False
        Btn_ON_rele2.Enabled = False
        Btn_ON_rele3.Enabled = False
        Btn_ON_rele4.Enabled = False
        Btn_OFF_rele1.Enabled = False
        Btn_OFF_rele2.Enabled = False
        Btn_OFF_rele3.Enabled = False
        Btn_OFF_rele4.Enabled = False
        Btn_Leggi_puls1.Enabled = False
        Btn_Leggi_puls2.Enabled = False

        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False


        Button9.Enabled = False
        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Button13.Enabled = False
        Button14.Enabled = False



        continua = False
        ' Join waits until Read sees continua False, at most about one 500 ms read timeout. If the
        ' reader already ended after a port error, Join returns at once.
        readThread.Join()
        If _serialPort.IsOpen = True Then
            _serialPort.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each relay and command button writes one fixed character and echoes it into TxtSend, so the
    ''' text box shows the last command sent. The relay pairs use 6/7, 8/9, a/b and c/d for ON/OFF.
    ''' </summary>
    Private Sub Btn_ON_rele1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ON_rele1.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("6")
            TxtSend.Text = "6"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_OFF_rele1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OFF_rele1.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("7")
            TxtSend.Text = "7"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_ON_rele2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ON_rele2.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("8")
            TxtSend.Text = "8"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_OFF_rele2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OFF_rele2.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("9")
            TxtSend.Text = "9"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_ON_rele3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ON_rele3.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("a")
            TxtSend.Text = "a"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_OFF_rele3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OFF_rele3.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("b")
            TxtSend.Text = "b"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_ON_rele4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ON_rele4.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("c")
            TxtSend.Text = "c"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    Private Sub Btn_OFF_rele4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OFF_rele4.Click
        If _serialPort.IsOpen Then
            _serialPort.Write("d")
            TxtSend.Text = "d"
        Else
            MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and clearing, so each toggle sends a command: "0" when
    ''' ChkLed1 is checked and "2" when it is cleared. With the port closed the box still toggles,
    ''' and only the message is shown.
    ''' </summary>
    Private Sub ChkLed1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLed1.CheckedChanged
        If ChkLed1.Checked = True Then
            If _serialPort.IsOpen Then
                _serialPort.Write("0")
                TxtSend.Text = "0"
            Else
                MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
            End If
        Else
            If _serialPort.IsOpen Then
                _serialPort.Write("2")
                TxtSend.Text = "2"
            Else
                MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same toggle pattern as ChkLed1, using "1" for checked and "3" for cleared.
    ''' </summary>
    Private Sub ChkLed2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLed2.CheckedChanged
        If ChkLed2.Checked = True Then
            If _serialPort.IsOpen Then
                _serialPort.Write("1")
                TxtSend.Text = "1"
            Else
                MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
            End If
        Else
            If _serialPort.IsOpen Then
                _serialPort.Write("3")
                TxtSend.Text = "3"
            Else
                MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
            End If
        End If
    End Sub

''' <summary>
''' Btn_Leggi_puls1 and Btn_Leggi_puls2 send "e" and "f". Any byte the device sends back is handled
''' by Read and Timer1_Tick, not by these handlers.
''' </summary>
Private Sub Btn_Leggi_puls1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Leggi_puls1.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("e")
        TxtSend.Text = "e"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Btn_Leggi_puls2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Leggi_puls2.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("f")
        TxtSend.Text = "f"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If

End Sub

    ''' <summary>
    ''' Process.Start hands the link data to the shell, which opens it with the default handler for
    ''' its scheme. The web link goes to a browser and the mailto link in LinkLabel3 to a mail
    ''' client.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start(e.Link.LinkData.ToString())
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start(e.Link.LinkData.ToString())
    End Sub

''' <summary>
''' Button1 to Button8 send the letters v down to o in reverse order: Button8 sends "o", Button7
''' "p", Button6 "q", Button5 "r", Button4 "s", Button3 "t", Button2 "u" and Button1 "v".
''' </summary>
Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("o")
        TxtSend.Text = "o"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If

End Sub

Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("q")
        TxtSend.Text = "q"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If

End Sub

Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("s")
        TxtSend.Text = "s"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If

End Sub

Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("u")
        TxtSend.Text = "u"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("p")
        TxtSend.Text = "p"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("r")
        TxtSend.Text = "r"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("t")
        TxtSend.Text = "t"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("v")
        TxtSend.Text = "v"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

''' <summary>
''' Button9 to Button14 send h, g, l, i, n and m respectively; Button10, for example, sends "g".
''' </summary>
Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("g")
        TxtSend.Text = "g"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("h")
        TxtSend.Text = "h"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If

End Sub

Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("i")
        TxtSend.Text = "i"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("l")
        TxtSend.Text = "l"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("m")
        TxtSend.Text = "m"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub

''' <summary>
''' Same single-character pattern as the other command buttons; Button13 sends "n".
''' </summary>
Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
    If _serialPort.IsOpen Then
        _serialPort.Write("n")
        TxtSend.Text = "n"
    Else
        MessageBox.Show("Prima di inviare un comando occorre aprire la comunicazione seriale")
    End If
End Sub
End Class
