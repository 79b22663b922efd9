''' <summary>
''' These tests check the typed DataSet29 with its four tables: automatic keys, typed find, change
''' and null access, typed row events, length and key constraints, and schema export.
''' LibraryWithTwoOfEach builds matching rows and AssertTwoOfEach checks them after round trips
''' through WriteXml/ReadXml, XmlSerializer and BinaryFormatter, for both schema serialization
''' modes. The last test runs the example program twice on one file under a culture whose calendar
''' is not Gregorian and checks that the second run's loan points at the second student and book.
''' Each test builds its own dataset, and tests that touch files delete them in Finally.
''' </summary>
Public Class DataSet29Tests

    ''' <summary>
    ''' Each name is carried into the codes of all four tables, so rows can be matched across
    ''' tables; the second name's rows get key 1 because keys start at 0.
    ''' </summary>
    Private Shared Function LibraryWithTwoOfEach() As DataSet29
        Dim ds As New DataSet29
        For Each name In {"Ana Diaz", "Luis Perez"}
            ds.T_Alumnos.AddT_AlumnosRow("2026", name, "RNE " & name, "General", "1ro", "A", "Marta", "2026-12-15")
            ds.T_Inventario.AddT_InventarioRow("2026", "Libro de " & name, "Autor", "Editorial", "1", "Lengua", "L-" & name, "General", "1ro", "A", "Marta", "2026-12-15")
            ds.T_Prestamos.AddT_PrestamosRow("2026", name, "RNE " & name, "General", "1ro", "A", "L-" & name, "Libro de " & name, "Autor", "Editorial", "Lengua", "Marta", "2026-12-15")
            ds.T_Entregas.AddT_EntregasRow("2026", name, "General", "1ro", "A", "RNE " & name, "L-" & name, "Libro de " & name, "Autor", "Editorial", "Lengua", "Marta", "2026-12-16")
        Next
        Return ds
    End Function

    Private Shared Sub AssertTwoOfEach(ds As DataSet29)
        Assert.Equal({2, 2, 2, 2}, {ds.T_Alumnos.Count, ds.T_Inventario.Count, ds.T_Prestamos.Count, ds.T_Entregas.Count})
        ' Reading key 1 proves that the keys and the values survived, not just the row counts.
        Assert.Equal("RNE Luis Perez", ds.T_Alumnos.FindByNo_Registro(1).RNE_del_Alumno)
        Assert.Equal("Libro de Luis Perez", ds.T_Inventario.FindByNo_Registro(1).Nombre_del_Libro)
        Assert.Equal("L-Luis Perez", ds.T_Prestamos.FindByNo_Prestamo(1).Codigo_del_Libro)
        Assert.Equal("2026-12-16", ds.T_Entregas.FindByNo_Entrega(1).Fecha_de_Entrega)
    End Sub

    ' The row was given the name of each column as its value: every typed property must read back its own name.
    Private Shared Sub AssertEachValueInItsColumn(row As DataRow)
        For Each column As DataColumn In row.Table.Columns
            ' Ordinal 0 is skipped because it is the key, which the add call numbers itself;
            ' CallByName reads the typed property of the same name, so a property wired to the
            ' wrong column fails here.
            If column.Ordinal > 0 Then Assert.Equal(column.ColumnName, CStr(CallByName(row, column.ColumnName, CallType.Get)))
        Next
    End Sub

    <Fact>
    Public Sub StudentsAreNumberedFoundChangedEmptiedAndRemoved()
        Dim ds As New DataSet29
        Dim ana = ds.T_Alumnos.AddT_AlumnosRow("2026", "Ana Diaz", "RNE-1", "General", "1ro", "A", "Marta", "2026-12-15")
        Dim luis = ds.T_Alumnos.AddT_AlumnosRow("2026", "Luis Perez", "RNE-2", "General", "2do", "B", "Marta", "2026-12-15")
        ' Keys are assigned in insertion order starting at 0.
        Assert.Equal({0, 1}, {ana.No_Registro, luis.No_Registro})
        Assert.Same(luis, ds.T_Alumnos.FindByNo_Registro(1))
        ' The change goes through the typed property, so FindBy returns the same, updated row.
        luis.Curso = "3ro"
        Assert.Equal("3ro", ds.T_Alumnos.FindByNo_Registro(1).Curso)
        Assert.False(luis.IsSeccionNull())
        luis.SetSeccionNull()
        Assert.True(luis.IsSeccionNull())
        ' After removal, key 0 is no longer found, and the remaining row keeps key 1 although it
        ' now sits at index 0: key and position differ.
        ds.T_Alumnos.RemoveT_AlumnosRow(ana)
        Assert.Null(ds.T_Alumnos.FindByNo_Registro(0))
        Assert.Same(luis, ds.T_Alumnos(0))
    End Sub

    <Fact>
    Public Sub BooksLoansAndReturnsAreFoundByKeyWithEachValueInItsColumn()
        Dim ds As New DataSet29
        ds.T_Inventario.AddT_InventarioRow("2025", "Rayuela", "Cortazar", "Sudamericana", "3", "Lengua", "L-1", "General", "1ro", "A", "Marta", "2026-12-01")
        ' Passing each column's name as its value lets AssertEachValueInItsColumn check that every
        ' argument lands in its own column.
        ds.T_Inventario.AddT_InventarioRow("Anio_Electivo", "Nombre_del_Libro", "Nombre_del_Autor", "Editorial", "Cantidad", "Materia", "Codigo_del_Libro", "Modalidad", "Curso", "Seccion", "Registrado_por", "Fecha_de_Registro")
        Assert.Equal("Rayuela", ds.T_Inventario.FindByNo_Registro(0).Nombre_del_Libro)
        AssertEachValueInItsColumn(ds.T_Inventario.FindByNo_Registro(1))
        ds.T_Prestamos.AddT_PrestamosRow("2025", "Ana Diaz", "RNE-1", "General", "1ro", "A", "L-1", "Rayuela", "Cortazar", "Sudamericana", "Lengua", "Marta", "2026-12-01")
        ds.T_Prestamos.AddT_PrestamosRow("Anio_Electivo", "Nombre_del_Alumno", "RNE_del_Alumno", "Modalidad", "Curso", "Seccion", "Codigo_del_Libro", "Nombre_del_Libro", "Nombre_del_Autor", "Editorial", "Materia", "Entregado_por", "Fecha_de_Prestamo")
        Assert.Equal("Ana Diaz", ds.T_Prestamos.FindByNo_Prestamo(0).Nombre_del_Alumno)
        AssertEachValueInItsColumn(ds.T_Prestamos.FindByNo_Prestamo(1))
        ds.T_Entregas.AddT_EntregasRow("2025", "Ana Diaz", "General", "1ro", "A", "RNE-1", "L-1", "Rayuela", "Cortazar", "Sudamericana", "Lengua", "Marta", "2026-12-09")
        ds.T_Entregas.AddT_EntregasRow("Anio_Electivo", "Nombre_del_Alumno", "Modalidad", "Curso", "Seccion", "RNE_del_Alumno", "Codigo_del_Libro", "Nombre_del_Libro", "Nombre_del_Autor", "Editorial", "Materia", "Recibido_por", "Fecha_de_Entrega")
        Assert.Equal("Ana Diaz", ds.T_Entregas.FindByNo_Entrega(0).Nombre_del_Alumno)
        AssertEachValueInItsColumn(ds.T_Entregas.FindByNo_Entrega(1))
    End Sub

    <Fact>
    Public Sub TypedEventsCarryTheTypedRowAndTheAction()
        Dim ds As New DataSet29
        Dim seen As New List(Of String)
        ' The typed event arguments expose the typed row, so the book name is read without a cast.
        AddHandler ds.T_Inventario.T_InventarioRowChanged, Sub(sender, e) seen.Add($"Changed {e.Action} {e.Row.Nombre_del_Libro}")
        AddHandler ds.T_Inventario.T_InventarioRowDeleting, Sub(sender, e) seen.Add($"Deleting {e.Action} {e.Row.Nombre_del_Libro}")
        ds.T_Inventario.AddT_InventarioRow("2026", "Rayuela", "Cortazar", "Sudamericana", "3", "Lengua", "L-1", "General", "1ro", "A", "Marta", "2026-12-01")
        Dim book = ds.T_Inventario.AddT_InventarioRow("2026", "Marianela", "Galdos", "Catedra", "2", "Lengua", "L-2", "General", "1ro", "A", "Marta", "2026-12-01")
        book.Cantidad = "1"
        ' Deleting fires before the row is removed, so its name can still be read; the expected
        ' order is two adds, the change of Cantidad, then the delete.
        book.Delete()
        Assert.Equal({"Changed Add Rayuela", "Changed Add Marianela", "Changed Change Marianela", "Deleting Delete Marianela"}, seen)
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlGiveTypedRowsBackAndKeysGoOn()
        Dim file = Path.GetTempFileName()
        Try
            ' WriteSchema puts the schema in the file, so ReadXml rebuilds the same typed tables.
            LibraryWithTwoOfEach().WriteXml(file, XmlWriteMode.WriteSchema)
            Dim loaded As New DataSet29
            loaded.ReadXml(file)
            AssertTwoOfEach(loaded)
            ' After loading keys 0 and 1, the next loan gets 2: numbering continues past the
            ' loaded rows instead of restarting at 0.
            Assert.Equal(2, loaded.T_Prestamos.AddT_PrestamosRow("2026", "Eva Ruiz", "RNE-3", "General", "1ro", "A", "L-3", "Ficciones", "Borges", "Emece", "Lengua", "Marta", "2026-12-15").No_Prestamo)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripKeepsTypedRows()
        Dim serializer As New XmlSerializer(GetType(DataSet29))
        Dim text As New StringWriter
        serializer.Serialize(text, LibraryWithTwoOfEach())
        ' The typed FindBy calls in AssertTwoOfEach only work if deserialization gives back
        ' DataSet29 with its typed tables.
        AssertTwoOfEach(CType(serializer.Deserialize(New StringReader(text.ToString())), DataSet29))
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedOnceAndNameTheTableType()
        Dim schemas As New XmlSchemaSet
        DataSet29.GetTypedDataSetSchema(schemas)
        ' Calling this a second time on the same set must not add the schema again; the count
        ' check below expects exactly one schema in the dataset's namespace.
        DataSet29.GetTypedDataSetSchema(schemas)
        Dim tableType = DataSet29.T_PrestamosDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Schemas("http://tempuri.org/DataSet292.xsd").Count)
        ' The table's schema type carries a fixed tableTypeName attribute holding the typed
        ' table's class name.
        Assert.Equal("T_PrestamosDataTable", tableType.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsTypedRows(mode As SchemaSerializationMode)
        Dim ds = LibraryWithTwoOfEach()
        ' With ExcludeSchema the stream carries no schema, so the tables must be rebuilt from the
        ' typed class itself.
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream
        Dim formatter As New BinaryFormatter
        formatter.Serialize(stream, ds)
        ' The stream is rewound so deserialization reads from the start.
        stream.Position = 0
        AssertTwoOfEach(CType(formatter.Deserialize(stream), DataSet29))
    End Sub

    <Fact>
    Public Sub CloneGivesEmptyTypedTablesAndKeepsTheSchemaMode()
        Dim ds = LibraryWithTwoOfEach()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the structure and the schema mode but no rows.
        Dim copy = CType(ds.Clone(), DataSet29)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, copy.SchemaSerializationMode)
        Assert.Empty(copy.T_Alumnos)
        Assert.Empty(copy.T_Inventario)
        Assert.Empty(copy.T_Prestamos)
        Assert.Empty(copy.T_Entregas)
    End Sub

    <Fact>
    Public Sub EmptyFieldsThrowNamingTheColumnAndOverlongValuesAreRefused()
        Dim ds As New DataSet29
        ' Nothing stored for Materia reads back as null, and the typed getter then throws an
        ' exception that names the column and the table.
        Dim loan = ds.T_Prestamos.AddT_PrestamosRow("2026", "Ana Diaz", "RNE-1", "General", "1ro", "A", "L-1", "Rayuela", "Cortazar", "Sudamericana", Nothing, "Marta", "2026-12-15")
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() loan.Materia)
        Assert.Contains("'Materia' in table 'T_Prestamos'", ex.Message)
        loan.Editorial = New String("x"c, 255)
        ' Exactly 255 characters are accepted and 256 are refused, and the refused write leaves
        ' the earlier value in place.
        Assert.Throws(Of ArgumentException)(Sub() loan.Editorial = New String("x"c, 256))
        Assert.Equal(255, loan.Editorial.Length)
    End Sub

    <Fact>
    Public Sub KeysAreReadOnlyInTheTableAndCannotBeTakenTwice()
        Dim ds As New DataSet29
        Dim first = ds.T_Entregas.AddT_EntregasRow("2026", "Ana Diaz", "General", "1ro", "A", "RNE-1", "L-1", "Rayuela", "Cortazar", "Sudamericana", "Lengua", "Marta", "2026-12-15")
        ' The key is read-only once the row is in the table.
        Assert.Throws(Of ReadOnlyException)(Sub() first.No_Entrega = 5)
        Dim again = ds.T_Entregas.NewT_EntregasRow()
        ' A new detached row still accepts a key; 0 repeats the first row's key, so the add fails
        ' and the count stays 1.
        again.No_Entrega = 0
        Assert.Throws(Of ConstraintException)(Sub() ds.T_Entregas.AddT_EntregasRow(again))
        Assert.Equal(1, ds.T_Entregas.Count)
    End Sub

    ' Run under a culture whose calendar is not the Gregorian one: the loan's date must still be in the year it records.
    <Fact>
    Public Sub ExampleRunTwiceKeepsTwoStudentsBooksAndLoansInItsFile()
        ' A fresh name that does not exist yet, so the first run starts with empty tables.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Dim culture = Globalization.CultureInfo.CurrentCulture
        Try
            ' The default calendar of th-TH is the Thai Buddhist one, whose year number differs
            ' from the Gregorian year.
            Globalization.CultureInfo.CurrentCulture = New Globalization.CultureInfo("th-TH")
            Assert.Equal(0, Example.Program.Main({file, "Maria Lopez", "Cien anos de soledad"}))
            ' The second run loads the first run's file, so its codes come from counts of one:
            ' "RNE-0002" and "L-0002".
            Assert.Equal(0, Example.Program.Main({file, "Juan Perez", "Rayuela"}))
            Dim saved As New DataSet29
            saved.ReadXml(file)
            Assert.Equal({2, 2, 2}, {saved.T_Alumnos.Count, saved.T_Inventario.Count, saved.T_Prestamos.Count})
            Dim loan = saved.T_Prestamos.FindByNo_Prestamo(1)
            Assert.Equal("Rayuela", loan.Nombre_del_Libro)
            ' The loan date must begin with the recorded year, which holds only if both come from
            ' the same invariant-culture string.
            Assert.StartsWith(loan.Anio_Electivo & "-", loan.Fecha_de_Prestamo)
            Assert.Equal(saved.T_Inventario.FindByNo_Registro(1).Codigo_del_Libro, loan.Codigo_del_Libro)
            ' Matching key 1 and not key 0 shows that the loan uses the codes made in its own run.
            Assert.NotEqual(saved.T_Inventario.FindByNo_Registro(0).Codigo_del_Libro, loan.Codigo_del_Libro)
            Assert.Equal(saved.T_Alumnos.FindByNo_Registro(1).RNE_del_Alumno, loan.RNE_del_Alumno)
            Assert.NotEqual(saved.T_Alumnos.FindByNo_Registro(0).RNE_del_Alumno, loan.RNE_del_Alumno)
        Finally
            ' The culture is restored even when an assertion fails, so later tests do not run
            ' under the Thai calendar.
            Globalization.CultureInfo.CurrentCulture = culture
            IO.File.Delete(file)
        End Try
    End Sub
End Class
