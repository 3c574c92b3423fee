''' <summary>
''' Builds a typed dataset holding three rows that share one CompraId, ProveedorId and operator,
''' with Cuota 1 to 3 each falling due that many months after today, and only the first paid in
''' full. It finds the second row by Id, then writes the dataset with its schema to a file and reads
''' it back to print every row.
''' </summary>
Module Program

    Sub Main(args As String())
        ' The file path must be passed as the first argument.
        Dim path = args(0)
        Dim ds As New ProveedoresCuentasCorrienteDataSet()
        Dim cuotas = ds.ProveedoresCuentasCorriente
        Dim compraId = Guid.NewGuid()
        Dim proveedorId = Guid.NewGuid()
        Dim operadorId = Guid.NewGuid()
        Dim emitida = Date.Today
        Dim segundaId As Guid
        For cuota = 1 To 3
            Dim row = cuotas.AddProveedoresCuentasCorrienteRow(Guid.NewGuid(), compraId, proveedorId, cuota, emitida, emitida.AddMonths(cuota),
                400D, If(cuota = 1, 400D, 0D), "Compra en 3 cuotas", Date.Now, 1, operadorId, Date.Now, 1, operadorId)
            If cuota = 2 Then segundaId = row.Id
        Next

        Dim segunda = cuotas.FindById(segundaId)
        Console.WriteLine("Found installment {0}, due {1:yyyy-MM-dd}", segunda.Cuota, segunda.FechaVencimiento)

        ds.WriteXml(path, XmlWriteMode.WriteSchema)
        Dim leido As New ProveedoresCuentasCorrienteDataSet()
        leido.ReadXml(path)
        For Each row As ProveedoresCuentasCorrienteDataSet.ProveedoresCuentasCorrienteRow In leido.ProveedoresCuentasCorriente
            Console.WriteLine("Cuota {0}  vence {1:yyyy-MM-dd}  importe {2}  pagado {3}", row.Cuota, row.FechaVencimiento, row.Importe, row.Pagado)
        Next
    End Sub

End Module
