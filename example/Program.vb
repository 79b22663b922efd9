' Registers a student and a book, lends the book to the student, keeps the records in FILE and prints them.
Public Module Program
    Function Main(args As String()) As Integer
        ' Any argument count other than three prints the usage line and returns 1 before the file
        ' is read or written.
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- FILE STUDENT BOOK")
            Return 1
        End If
        Dim file = args(0), student = args(1), book = args(2)
        ' The invariant culture formats the date with the Gregorian calendar whatever the current
        ' culture is, and the year is the first four characters of that string, so each record's
        ' year agrees with its date.
        Dim today = Date.Today.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture), year = today.Substring(0, 4)
        Dim ds As New DataSet29
        ' Loading an existing file makes the counts below continue from earlier runs; with no file
        ' the tables start empty.
        If IO.File.Exists(file) Then ds.ReadXml(file)
        ' Codes come from the row counts: with one student and one book already stored, this run
        ' gets "RNE-0002" and "L-0002".
        Dim rne = $"RNE-{ds.T_Alumnos.Count + 1:0000}", code = $"L-{ds.T_Inventario.Count + 1:0000}"
        ds.T_Alumnos.AddT_AlumnosRow(year, student, rne, "General", "1ro", "A", "Biblioteca", today)
        ds.T_Inventario.AddT_InventarioRow(year, book, "Autor", "Editorial", "1", "Lengua", code, "General", "1ro", "A", "Biblioteca", today)
        ' The loan reuses the same rne and code, which ties it to the student and book added just
        ' above.
        ds.T_Prestamos.AddT_PrestamosRow(year, student, rne, "General", "1ro", "A", code, book, "Autor", "Editorial", "Lengua", "Biblioteca", today)
        ' The whole dataset, schema included, is rewritten on each run.
        ds.WriteXml(file, XmlWriteMode.WriteSchema)
        For Each row As DataSet29.T_AlumnosRow In ds.T_Alumnos
            Console.WriteLine($"T_Alumnos {row.No_Registro}: {row.Nombre_del_Alumno}")
        Next
        For Each row As DataSet29.T_InventarioRow In ds.T_Inventario
            Console.WriteLine($"T_Inventario {row.No_Registro}: {row.Nombre_del_Libro}")
        Next
        For Each row As DataSet29.T_PrestamosRow In ds.T_Prestamos
            Console.WriteLine($"T_Prestamos {row.No_Prestamo}: {row.Nombre_del_Libro} -> {row.Nombre_del_Alumno}")
        Next
        Return 0
    End Function
End Module
