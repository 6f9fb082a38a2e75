' Example use of the library: fills an EditorialesDataSet, finds a publisher and writes the data as XML.
Imports System.Data
Imports telmevik.Data

Module Program
    Sub Main()
        Dim ds As New EditorialesDataSet()
        Dim editoriales = ds.Editoriales
        ' The long overload takes one value per column in the table's column order: Id, six text
        ' columns, then the creation date, number and Guid, then the modification date, number and
        ' Guid.
        editoriales.AddEditorialesRow(1, "Editorial Norte", "Av. Rivadavia 1500", "contacto@norte.example", "Ana Pérez",
                                      "011-4000-0001", "011-4000-0002", #2026-12-01#, 1, Guid.NewGuid(),
                                      #2026-12-10#, 2, Guid.NewGuid())
        Dim sur = editoriales.NewEditorialesRow()
        ' A row from NewEditorialesRow gets only Id, Nombre and FechaAlta here, so its other
        ' columns stay empty and IsEmailNull below prints True.
        sur.Id = 2
        sur.Nombre = "Ediciones del Sur"
        sur.FechaAlta = #2026-12-15#
        editoriales.AddEditorialesRow(sur)

        ' FindById looks the row up by its primary key.
        Dim found = editoriales.FindById(2)
        Console.WriteLine($"Found publisher {found.Id}: {found.Nombre}, added {found.FechaAlta:yyyy-MM-dd}")
        Console.WriteLine($"Email empty: {found.IsEmailNull()}")
        Console.WriteLine()
        ' WriteSchema puts the schema ahead of the rows.
        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub
End Module
