<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of Form1, through its own buttons, check boxes and console prompts, with the
''' test in the board's place at the other end of the line.
''' </summary>
Public Class Lavori
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new Lavori for each test, so every test gets its own socat pair and board
    ''' end, and Dispose tears them down; the assembly attribute keeps tests from running at once,
    ''' as they share Console.In and Form1's static port.
    ''' </summary>
    Private ReadOnly banco As New Banco()
    ''' <summary>
    ''' Compared whole against the collected message texts, so it must match Form1's text exactly.
    ''' </summary>
    Private Const PortaChiusa As String = "Prima di inviare un comando occorre aprire la comunicazione seriale"

    ''' <summary>
    ''' Gives Load only the bench's port name as console input, then clicks Start, so the form's
    ''' port is open on the line the test reads and writes as the board.
    ''' </summary>
    Private Function Avviato() As Rele_USB.Form1
        Dim f = banco.Apri(banco.Porta)
        f.BtnStart.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Inheriting the application class reaches its protected OnCreateMainForm, which builds the
    ''' main form without running the application's message loop.
    ''' </summary>
    Private Class Avvio
        Inherits Rele_USB.My.MyApplication

        Public Function FormPrincipale() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub L_avvio_crea_Form1_con_le_sue_risorse()
        Dim f As Rele_USB.Form1 = New Avvio().FormPrincipale()
        Assert.Equal("Scheda relè vers1", f.Text.Trim())
        Assert.Contains("6/7", f.TextBox1.Text)
        Assert.Equal(16, f.Icon.Width)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Load_prende_le_risposte_e_tiene_i_predefiniti()
        ' Each answer ends with vbLf because Load reads them as lines: port, baud rate, parity;
        ' data bits, stop bits and handshake get no answer and are expected at their defaults.
        banco.Apri(banco.Porta & vbLf & "9600" & vbLf & "Even" & vbLf)
        Dim porta = Banco.PortaDelForm()
        Assert.Equal(banco.Porta, porta.PortName)
        Assert.Equal(9600, porta.BaudRate)
        Assert.Equal(Parity.Even, porta.Parity)
        Assert.Equal(8, porta.DataBits)
        Assert.Equal(StopBits.One, porta.StopBits)
        Assert.Equal(Handshake.None, porta.Handshake)
    End Sub

    <Fact>
    Public Sub Load_con_una_risposta_errata_mostra_il_messaggio()
        ' The second answer is not a number; the bench's timer reads and closes the resulting
        ' message box, so the test waits until its text reaches Messaggi.
        banco.Apri(vbLf & "abc" & vbLf)
        Banco.Attendi(Function() banco.Messaggi.Count > 0)
        Assert.StartsWith("Impossibile eseguire il programma", banco.Messaggi(0))
    End Sub

    <Fact>
    Public Sub Start_apre_la_porta_di_Load_e_abilita_i_comandi()
        Dim f = Avviato()
        Assert.True(Banco.PortaDelForm().IsOpen)
        Assert.Equal(banco.Porta, Banco.PortaDelForm().PortName)
        Assert.True(f.BtnStop.Enabled And f.Btn_invia.Enabled And f.Button1.Enabled And f.Button14.Enabled)
        Assert.False(f.BtnStart.Enabled)
    End Sub

    <Fact>
    Public Sub Start_con_una_porta_assente_mostra_il_messaggio_e_lascia_i_comandi_spenti()
        ' A path with no device behind it: Start must show exactly one message and leave the form
        ' as it was before the click.
        Dim f = banco.Apri("/dev/nessuna")
        f.BtnStart.PerformClick()
        Assert.Equal({"Impossibile aprire la porta /dev/nessuna"}, banco.Messaggi)
        Assert.True(f.BtnStart.Enabled)
        Assert.False(f.BtnStop.Enabled Or f.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub Start_con_un_COM_scelto_chiede_di_nuovo_la_porta()
        ' The empty lines fill the prompts before it, so the bench's port is reached only by the
        ' prompt Start asks when RadioButton2 is checked.
        Dim f = banco.Apri("/dev/nessuna" & vbLf & vbLf & vbLf & vbLf & vbLf & vbLf & banco.Porta & vbLf)
        f.RadioButton2.Checked = True
        f.BtnStart.PerformClick()
        Assert.Equal(banco.Porta, Banco.PortaDelForm().PortName)
        Assert.True(Banco.PortaDelForm().IsOpen)
    End Sub

    <Fact>
    Public Sub Stop_chiude_la_porta_e_Start_la_riapre()
        Dim f = Avviato()
        f.BtnStop.PerformClick()
        Assert.False(Banco.PortaDelForm().IsOpen)
        Assert.False(f.Btn_invia.Enabled Or f.Button1.Enabled Or f.Button14.Enabled Or f.BtnStop.Enabled)
        f.BtnStart.PerformClick()
        ' Relay 2's on code reaching the board proves Start reopened the port after Stop closed
        ' it.
        f.Btn_ON_rele2.PerformClick()
        Assert.Equal("8", banco.Ricevi(1))
    End Sub

    <Fact>
    Public Sub Send_invia_il_testo_scritto()
        Dim f = Avviato()
        f.TxtSend.Text = "ciao"
        f.Btn_invia.PerformClick()
        Assert.Equal("ciao", banco.Ricevi(4))
    End Sub

    <Fact>
    Public Sub I_pulsanti_dei_rele_inviano_i_loro_codici()
        Dim f = Avviato()
        ' The buttons in on/off pairs for relays 1 to 8, aligned with the code string: i = 2 is
        ' Btn_ON_rele2, code "8", which is also the stub's relay-2 on code.
        Dim pulsanti = {f.Btn_ON_rele1, f.Btn_OFF_rele1, f.Btn_ON_rele2, f.Btn_OFF_rele2, f.Btn_ON_rele3, f.Btn_OFF_rele3,
                        f.Btn_ON_rele4, f.Btn_OFF_rele4, f.Button8, f.Button7, f.Button6, f.Button5, f.Button4, f.Button3,
                        f.Button2, f.Button1}
        For i = 0 To 15
            pulsanti(i).PerformClick()
            Dim codice = "6789abcdopqrstuv".Substring(i, 1)
            Assert.Equal(codice, banco.Ricevi(1))
            Assert.Equal(codice, f.TxtSend.Text)
        Next
    End Sub

    <Fact>
    Public Sub I_led_inviano_acceso_e_spento()
        Dim f = Avviato()
        ' Each of the four changes sends one code: led 1 and 2 on as "0" and "1", off as "2" and
        ' "3"; no message box may appear.
        f.ChkLed1.Checked = True
        f.ChkLed2.Checked = True
        f.ChkLed1.Checked = False
        f.ChkLed2.Checked = False
        Assert.Equal("0123", banco.Ricevi(4))
        Assert.Empty(banco.Messaggi)
    End Sub

    <Fact>
    Public Sub Un_comando_a_porta_chiusa_mostra_il_messaggio()
        Dim f = banco.Apri(banco.Porta)
        ' Start was never clicked, so the form's port is still closed when the check box sends.
        f.ChkLed1.Checked = True
        Assert.Equal({PortaChiusa}, banco.Messaggi)
    End Sub

    <Fact>
    Public Sub Leggi_ingr_invia_le_richieste_degli_ingressi()
        Dim f = Avviato()
        ' Inputs 1 to 8 in order, so the codes arrive as the stub's read codes.
        For Each pulsante In {f.Btn_Leggi_puls1, f.Btn_Leggi_puls2, f.Button10, f.Button9, f.Button12, f.Button11, f.Button14, f.Button13}
            pulsante.PerformClick()
        Next
        Assert.Equal("efghilmn", banco.Ricevi(8))
    End Sub

    <Fact>
    Public Sub Le_risposte_spuntano_e_tolgono_gli_ingressi()
        Dim f = Avviato()
        Dim ingressi = {f.ChkPuls1, f.ChkPuls2, f.ChkPuls3, f.ChkPuls4, f.ChkPuls5, f.ChkPuls6, f.ChkPuls7, f.ChkPuls8}
        For i = 0 To 7
            For Each attivo In {True, False}
                ' The stub's set and clear answers for input i + 1; Attendi pumps messages until
                ' Timer1 shows the character, and TxtRicevuto holds its code, e.g. "S" gives "83".
                Dim risposta = If(attivo, "SUWJZbdf", "TVYKaceg")(i)
                banco.Scheda.Write(risposta)
                Banco.Attendi(Function() f.TxtChar.Text = risposta)
                Assert.Equal(AscW(risposta).ToString(), f.TxtRicevuto.Text)
                Assert.Equal(attivo, ingressi(i).Checked)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Il_lettore_finisce_quando_la_porta_cade_e_Stop_funziona_ancora()
        Dim f = Avviato()
        Dim lettore = Banco.LettoreDelForm(f)
        ' Closing the port under the running reader makes its next read fail, which should end
        ' that thread.
        Banco.PortaDelForm().Close()
        ' The loop that the form's reader runs, here on the test's thread too: the test host keeps
        ' quiet about an exception that ends another thread, but not about one on its own.
        Rele_USB.Form1.Read()
        ' The reader must stop within 3 s, and Stop must still work on a port that is already
        ' closed.
        Assert.True(lettore.Join(3000))
        f.BtnStop.PerformClick()
        Assert.True(f.BtnStart.Enabled)
    End Sub

    <Fact>
    Public Sub I_link_arrivano_a_Process_Start()
        Dim f = banco.Apri(banco.Porta)
        For Each etichetta In {f.LinkLabel3, f.LinkLabel4}
            ' Only the link carrying LinkData is clicked; OnLinkClicked is protected, so it is
            ' invoked by reflection, which wraps any exception in TargetInvocationException.
            Dim collegamento = etichetta.Links.Cast(Of LinkLabel.Link)().Single(Function(l) l.LinkData IsNot Nothing)
            Dim clic = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Mono on Linux cannot hand a link to the desktop: Process.Start throws for it.
            Dim errore = Assert.Throws(Of TargetInvocationException)(Sub() clic.Invoke(etichetta, {New LinkLabelLinkClickedEventArgs(collegamento)}))
            Assert.IsType(Of ComponentModel.Win32Exception)(errore.InnerException)
        Next
    End Sub

    <Fact>
    Public Sub Chiudere_la_finestra_connessa_ferma_il_lettore_e_chiude_la_porta()
        Dim f = Avviato()
        Dim lettore = Banco.LettoreDelForm(f)
        Assert.True(lettore.IsAlive)
        ' Close must stop the reader before returning, as the next assertion checks it at once.
        f.Close()
        Assert.False(lettore.IsAlive)
        Assert.False(Banco.PortaDelForm().IsOpen)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        banco.Dispose()
    End Sub
End Class
