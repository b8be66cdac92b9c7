''' <summary>
''' Builds a typed data set in memory with two numerator rows, looks the second one up again by key,
''' raises its last number and prints it, then writes the whole data set to the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New NumeradoresDataSet()
        Dim operador = Guid.NewGuid()
        ds.Numeradores.AddNumeradoresRow(1, 1, "A", 1500, 2, "\\servidor\facturas", "", "COM1", "", "CAJA1", "", "", "", "",
                                         Date.Now, 1, operador, Date.Now, 1, operador)
        Dim remitos = ds.Numeradores.AddNumeradoresRow(1, 2, "R", 320, 1, "\\servidor\remitos", "", "COM2", "", "CAJA1", "", "", "", "",
                                                       Date.Now, 1, operador, Date.Now, 1, operador)

        ' The next number of the delivery-note numerator, found again by its Id.
        Dim numerador = ds.Numeradores.FindById(remitos.Id)
        ' Id is generated rather than passed, counting down from -1, so remitos has Id -2 here and
        ' its UltimoNumero goes from 320 to 321.
        numerador.UltimoNumero += 1
        Console.WriteLine("Next number for {0}: {1}", numerador.LCN, numerador.UltimoNumero)

        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
