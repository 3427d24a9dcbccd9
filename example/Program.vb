' The library's example: holds two convenios, finds one by its id and writes the dataset as XML.
Module Program
    Sub Main()
        Dim ds As New ConveniosDataSet()
        ds.Convenios.AddConveniosRow(1, "Obra Social Norte", #1/1/2026#, #12/31/2026#, Date.Now, System.Guid.NewGuid(), 10, Date.Now, System.Guid.NewGuid(), 10)
        Dim row As ConveniosDataSet.ConveniosRow = ds.Convenios.NewConveniosRow()
        row.ConvenioId = 2
        row.ConvenioNombre = "Mutual del Sur"
        row.ConvenioFechaInicio = #3/1/2026#
        row.ConvenioFechaFin = #2/28/2027#
        ds.Convenios.AddConveniosRow(row)

        Console.WriteLine("Convenio 2: " & ds.Convenios.FindByConvenioId(2).ConvenioNombre)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
