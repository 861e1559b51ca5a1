' Stand-in for the USB relay board (a device), for trying ReleUSB without one: it reads the
' one-byte command codes that Form1 sends on its standard input, reports each change of a relay
' or LED on its standard error, and answers "read input N" on its standard output with that
' input's set or clear code. The inputs' states come from the first argument, e.g. 10100000.
Module SchedaRele

    Private Const CodiciRele As String = "68acoqsu"
    Private Const CodiciReleSpenti As String = "79bdprtv"
    Private Const CodiciLed As String = "01"
    Private Const CodiciLedSpenti As String = "23"
    Private Const CodiciLeggi As String = "efghilmn"
    Private Const RisposteAttivo As String = "SUWJZbdf"
    Private Const RisposteNonAttivo As String = "TVYKaceg"

    Sub Main(ByVal args As String())
        Dim ingressi As String = If(args.Length > 0, args(0), "").PadRight(8, "0"c)
        Dim rele(7) As Boolean
        Dim led(1) As Boolean
        Dim ingresso = Console.OpenStandardInput()
        Dim uscita = Console.OpenStandardOutput()
        Dim letto As Integer = ingresso.ReadByte()
        While letto >= 0
            Dim codice As Char = ChrW(letto)
            Dim n As Integer
            If Cambia(rele, CodiciRele, CodiciReleSpenti, codice, n) Then
                Console.Error.WriteLine("Relè {0} {1}", n + 1, If(rele(n), "acceso", "spento"))
            ElseIf Cambia(led, CodiciLed, CodiciLedSpenti, codice, n) Then
                Console.Error.WriteLine("Led {0} {1}", n + 1, If(led(n), "acceso", "spento"))
            ElseIf CodiciLeggi.IndexOf(codice) >= 0 Then
                n = CodiciLeggi.IndexOf(codice)
                uscita.WriteByte(AscW(If(ingressi(n) = "1"c, RisposteAttivo, RisposteNonAttivo)(n)))
                uscita.Flush()
            End If
            letto = ingresso.ReadByte()
        End While
    End Sub

    ' True when the code turns one of the outputs on or off and that changes its state.
    Private Function Cambia(ByVal stati As Boolean(), ByVal accesi As String, ByVal spenti As String, ByVal codice As Char, ByRef n As Integer) As Boolean
        Dim acceso As Boolean = accesi.IndexOf(codice) >= 0
        n = If(acceso, accesi.IndexOf(codice), spenti.IndexOf(codice))
        If n < 0 OrElse stati(n) = acceso Then Return False
        stati(n) = acceso
        Return True
    End Function
End Module
