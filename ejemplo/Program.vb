''' <summary>
''' Builds a typed dataset holding two permission rows for one operator and branch, looks one row up
''' by its Id, then writes the whole dataset as XML with its schema and reads that text into a fresh
''' dataset, printing the found row, the XML and the row count.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New OperadoresFuncionesDataSet()
        Dim operador = Guid.NewGuid()
        Dim sucursal = 1
        Dim permiso = ds.OperadoresFunciones.AddOperadoresFuncionesRow(Guid.NewGuid(), operador, 100, True, Date.Now, operador, sucursal, Date.Now, operador, sucursal)
        ds.OperadoresFunciones.AddOperadoresFuncionesRow(Guid.NewGuid(), operador, 200, False, Date.Now, operador, sucursal, Date.Now, operador, sucursal)

        Dim encontrado = ds.OperadoresFunciones.FindById(permiso.Id)
        Console.WriteLine("Funcion " & encontrado.FuncionId & " permitida: " & encontrado.Permitido)

        Dim xml As New StringWriter()
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Console.WriteLine(xml.ToString())

        Dim leido As New OperadoresFuncionesDataSet()
        leido.ReadXml(New StringReader(xml.ToString()))
        Console.WriteLine("Filas leidas: " & leido.OperadoresFunciones.Count)
    End Sub
End Module
