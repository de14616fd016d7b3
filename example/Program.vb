Imports telmevik.Data

' Uses SucursalesDataSet as a caller would: adds two branches, looks one up, meets the Id
' constraint, writes the dataset as XML with its schema and reads it back.
Module Program
    Sub Main(args As String())
        Dim ds As New SucursalesDataSet()
        Dim operador = Guid.NewGuid()
        ' Positional arguments follow the column order: Id, Nombre, NombreCorto, ProvinciaId,
        ' LocalidadId, Direccion, then three phone numbers and Responsable. The same operador Guid
        ' fills both OperadorAltaId and OperadorModificacionId.
        ds.Sucursales.AddSucursalesRow(1, "Casa Central", "Central", 2, 20, "Av. Mitre 100", "011-4000-1000",
                                       "15-5000-2000", "011-4000-1001", "Gómez", operador, Date.Now, 1, operador, Date.Now, 1)
        ' Only Id and Nombre are set on this row, so every other column stays null after it is
        ' added.
        Dim norte = ds.Sucursales.NewSucursalesRow()
        norte.Id = 2
        norte.Nombre = "Sucursal Norte"
        ds.Sucursales.AddSucursalesRow(norte)

        ' FindById searches the Id primary key. Id 1 exists here, so the row's properties can be
        ' read directly.
        Dim central = ds.Sucursales.FindById(1)
        Console.WriteLine("Encontrada: {0} {1} ({2}), {3}", central.Id, central.Nombre, central.NombreCorto, central.Direccion)

        ' Id 1 is already taken, so the add throws ConstraintException and the table keeps its two
        ' rows.
        Dim repetida = ds.Sucursales.NewSucursalesRow()
        repetida.Id = 1
        repetida.Nombre = "Otra"
        Try
            ds.Sucursales.AddSucursalesRow(repetida)
        Catch e As ConstraintException
            Console.WriteLine("Rechazada: " & e.Message)
        End Try

        ' args(0) serves as both the output path and the input path, so the program needs one
        ' argument.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim leido As New SucursalesDataSet()
        leido.ReadXml(args(0))
        For Each sucursal As SucursalesDataSet.SucursalesRow In leido.Sucursales
            ' Branch 2 has no Direccion, and reading that property directly would throw
            ' StrongTypingException, so IsDireccionNull is checked first.
            Console.WriteLine("{0} {1}, dirección: {2}", sucursal.Id, sucursal.Nombre,
                              If(sucursal.IsDireccionNull(), "(vacío)", sucursal.Direccion))
        Next
    End Sub
End Module
