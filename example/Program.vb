Imports EarthSoft.EDP

' The start: loads the EDD files of a folder through the QuareRex handler, as the host does, and
' prints every table's rows with their cell errors.
Module Program
    ''' <summary>
    ''' Returns 2 when the argument count is wrong and 0 after a full run.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- <folder with database.sql and <name>.<table>.txt files>")
            Return 2
        End If
        Dim folder As String = args(0)
        ' Host runs the database.sql next to the program first and then this folder's
        ' database.sql, so the folder's rows exist before the package's reference tables are
        ' filled.
        Dim host As New Host(File.ReadAllText(Path.Combine(folder, "database.sql")))
        For Each table As EddTable In host.Efd.Tables
            ' Files are matched by table name, so a.Flow.txt goes to Flow; several files for one
            ' table are loaded one after another, each as a separate load.
            For Each eddFile As String In Directory.GetFiles(folder, "*." & table.TableName & ".txt")
                host.Load(table, File.ReadAllLines(eddFile))
            Next
        Next

        ' Printing waits until every table is loaded, because loading Flow Measurement can add or
        ' fill Flow rows.
        For Each table As DataTable In host.Efd.Tables
            Console.WriteLine("== {0} ({1} rows)", table.TableName, table.Rows.Count)
            For Each row As DataRow In table.Rows
                ' Null cells are left out, so each line lists only the columns that hold a value.
                Console.WriteLine(String.Join(" | ", From column As DataColumn In table.Columns Where Not row.IsNull(column) Select column.ColumnName & "=" & row(column).ToString))
                For Each column As DataColumn In row.GetColumnsInError()
                    Console.WriteLine("    ! {0}: {1}", column.ColumnName, row.GetColumnError(column))
                Next
            Next
            Console.WriteLine()
        Next
        Return 0
    End Function
End Module
