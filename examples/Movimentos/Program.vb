Imports System.IO
Imports System.Xml.Serialization
Imports Classes.Logistica

' Reads a Movimentos file of inbound boxes and prints its packing list and each box.
Module Program
    ''' <summary>
    ''' Returns the process exit code: 1 when no file path is given, and 0 once every box has been
    ''' printed.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: Movimentos <file.xml>")
            Return 1
        End If

        Dim entrada As EntradaCaixas
        Using ficheiro = File.OpenRead(args(0))
            ' The Using block closes the file even when Deserialize throws on malformed XML, so a
            ' bad file ends the program with the exception.
            entrada = CType(New XmlSerializer(GetType(EntradaCaixas)).Deserialize(ficheiro), EntradaCaixas)
        End Using

        Console.WriteLine($"PackingList {entrada.PackingList}, Cliente {entrada.Cliente}")
        For Each caixa In entrada.Caixas
            ' A Movimento element without Morada leaves the property Nothing, so the city and
            ' country part becomes empty instead of throwing.
            Dim destino = If(caixa.Morada Is Nothing, "", $" {caixa.Morada.Cidade} {caixa.Morada.Pais}")
            Console.WriteLine($"{caixa.CodigoBarras} {caixa.Encomenda} {caixa.NomeClienteFinal}{destino} {caixa.PesoBruto}")
        Next
        Return 0
    End Function
End Module
