''' <summary>
''' Shows the typed export-records data set end to end. Two rows are added, one through the Add
''' overload that takes every column and one filled field by field. The first row is then looked up
''' by its key and printed, and the whole data set is written to the console as XML.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New RegistrosExportacionesDataSet()
        Dim exportaciones = ds.RegistrosExportaciones

        ' A record with all its values, through the Add form that takes them.
        Dim id = Guid.NewGuid()
        exportaciones.AddRegistrosExportacionesRow(id, 1, New Date(2026, 11, 1), New Date(2026, 11, 30), Date.Now, 2, Guid.NewGuid(), Environment.MachineName)

        ' A record built with NewRegistrosExportacionesRow, its PC left empty.
        Dim row = exportaciones.NewRegistrosExportacionesRow()
        row.Id = Guid.NewGuid()
        row.SucursalExportacion_Id = 1
        row.FechaDesde = New Date(2026, 12, 1)
        row.FechaHasta = New Date(2026, 12, 31)
        row.FechaGeneracion = Date.Now
        row.Sucursal_Id = 3
        row.Operador_id = Guid.NewGuid()
        exportaciones.AddRegistrosExportacionesRow(row)

        Dim found = exportaciones.FindById(id)
        Console.WriteLine("Found {0}: sucursal {1}, {2:d} to {3:d}, PC {4}", found.Id, found.Sucursal_Id, found.FechaDesde, found.FechaHasta, found.PC)
        ' PC was never assigned on this row, so its column holds DBNull and IsPCNull reports True.
        ' Reading row.PC here would throw instead.
        Console.WriteLine("Second record has no PC: {0}", row.IsPCNull())

        ' WriteSchema puts the inline XSD ahead of the rows, so a reader can rebuild the columns
        ' and key without the typed class.
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub

End Module
