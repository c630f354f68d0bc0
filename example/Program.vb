''' <summary>
''' Builds a titles table with one fully filled row and one holding only Id and Nombre, looks a row
''' up by its key, prints every row, and writes the whole data set to the console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New TitulosPartesDataSet()
        ds.TitulosPartes.AddTitulosPartesRow(1, "Actor", "Act.", "Parte actora", 1, Date.Today, 1, Guid.NewGuid(), Date.Today, 1, Guid.NewGuid())
        Dim fila = ds.TitulosPartes.NewTitulosPartesRow()
        fila.Id = 2
        fila.Nombre = "Demandado"
        ds.TitulosPartes.AddTitulosPartesRow(fila)

        Console.WriteLine("Found by Id 2: " & ds.TitulosPartes.FindById(2).Nombre)
        For Each titulo As TitulosPartesDataSet.TitulosPartesRow In ds.TitulosPartes
            ' Abreviatura is checked for null first because reading an unset typed column throws
            ' rather than returning Nothing.
            Console.WriteLine($"{titulo.Id}  {titulo.Nombre}  {If(titulo.IsAbreviaturaNull(), "(no abbreviation)", titulo.Abreviatura)}")
        Next

        Dim serializador As New XmlSerializer(GetType(TitulosPartesDataSet))
        serializador.Serialize(Console.Out, ds)
        Console.WriteLine()
    End Sub
End Module
