''' <summary>
''' The test bench: a socat pseudo-terminal pair, one end for Form1 to open as its port and the
''' other read and written by the test in the board's place; Form1 shown with its console prompts
''' answered; and each message box read and closed, so that no test waits on one.
''' </summary>
Public Class Banco
    Implements IDisposable

    Public ReadOnly Porta As String
    Public ReadOnly Scheda As SerialPort
    Public ReadOnly Messaggi As New List(Of String)
    Public Form As Rele_USB.Form1
    Private ReadOnly socat As Process
    Private ReadOnly chiudiMessaggi As New Timer With {.Interval = 100}

    Public Sub New()
        Dim cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        Porta = Path.Combine(cartella, "COM")
        Dim latoScheda = Path.Combine(cartella, "scheda")
        socat = Process.Start("socat", $"pty,raw,echo=0,link={Porta} pty,raw,echo=0,link={latoScheda}")
        Attendi(Function() File.Exists(Porta) AndAlso File.Exists(latoScheda))
        Scheda = New SerialPort(latoScheda) With {.ReadTimeout = 3000}
        Scheda.Open()
        AddHandler chiudiMessaggi.Tick, AddressOf LeggiEChiudiMessaggi
        chiudiMessaggi.Start()
    End Sub

    ''' <summary>Shows a new Form1, whose Load reads these answers as the console's lines.</summary>
    Public Function Apri(ByVal risposte As String) As Rele_USB.Form1
        Console.SetIn(New StringReader(risposte))
        Form = New Rele_USB.Form1()
        Form.Show()
        Return Form
    End Function

    ''' <summary>What the board's end of the line receives, n characters.</summary>
    Public Function Ricevi(ByVal n As Integer) As String
        Dim testo = ""
        For i = 1 To n
            testo &= ChrW(Scheda.ReadByte())
        Next
        Return testo
    End Function

    ''' <summary>Runs the form's messages, its Timer1 among them, until the condition holds.</summary>
    Public Shared Sub Attendi(ByVal condizione As Func(Of Boolean))
        Dim limite = DateTime.Now.AddSeconds(5)
        While Not condizione()
            Assert.True(DateTime.Now < limite, "condizione non raggiunta in 5 s")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Form1's port, which the form keeps to itself.</summary>
    Public Shared Function PortaDelForm() As SerialPort
        Return GetType(Rele_USB.Form1).GetField("_serialPort", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
    End Function

    ''' <summary>Form1's reader thread, also kept to itself.</summary>
    Public Shared Function LettoreDelForm(ByVal f As Rele_USB.Form1) As Threading.Thread
        Return GetType(Rele_USB.Form1).GetField("readThread", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Sub LeggiEChiudiMessaggi(ByVal sender As Object, ByVal e As EventArgs)
        For Each aperto In Application.OpenForms.Cast(Of Form)().ToArray()
            ' Mono's message box is a form that keeps its text in this field.
            Dim testo = aperto.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If testo IsNot Nothing Then
                Messaggi.Add(testo.GetValue(aperto))
                aperto.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Close()
        chiudiMessaggi.Dispose()
        Scheda.Close()
        socat.Kill()
    End Sub
End Class
