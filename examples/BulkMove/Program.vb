' Publishes report files into a source folder, moves everything in it to a target folder and
' prints what both folders hold. The endpoint comes from App.config.
Module Program
    ''' <summary>
    ''' Returns 2 on a usage error and 0 after every step completes; any failing service call throws
    ''' out of Main before Close runs.
    ''' </summary>
    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: BulkMove.exe /SourceFolder /TargetFolder report.rdl [report.rdl ...]")
            Return 2
        End If
        Dim source = args(0), target = args(1)
        Dim client As New ReportingService2010SoapClient("ReportingService2010Soap")
        Dim info As CatalogItem = Nothing, warnings As Warning() = Nothing, items As CatalogItem() = Nothing, type As String = Nothing
        ' type is filled by reference, and only the exact string "Unknown" counts as missing, so
        ' an existing item of any type at that path skips CreateFolder.
        client.GetItemType(Nothing, source, type)
        If type = "Unknown" Then client.CreateFolder(Nothing, IO.Path.GetFileName(source), ParentOf(source), Nothing, info)
        For Each file In args.Skip(2)
            ' The catalog name drops the extension, so C:\r\Sales.rdl becomes Sales inside source.
            client.CreateCatalogItem(Nothing, "Report", IO.Path.GetFileNameWithoutExtension(file), source, True, IO.File.ReadAllBytes(file), Nothing, info, warnings)
        Next
        client.GetItemType(Nothing, target, type)
        If type = "Unknown" Then client.CreateFolder(Nothing, IO.Path.GetFileName(target), ParentOf(target), Nothing, info)
        ' The children are listed once before any move, so the MoveItem loop walks a fixed array.
        client.ListChildren(Nothing, source, False, items)
        For Each item In items
            client.MoveItem(Nothing, item.Path, target & "/" & item.Name)
        Next
        For Each folder In {source, target}
            client.ListChildren(Nothing, folder, False, items)
            Console.WriteLine(folder & ": " & items.Length & " item(s)")
            For Each item In items
                Console.WriteLine("  " & item.Path & " (" & item.TypeName & ")")
            Next
        Next
        client.Close()
        Return 0
    End Function

    Private Function ParentOf(path As String) As String
        Dim cut = path.LastIndexOf("/"c)
        ' "/A/B" cuts at 2, giving "/A". "/A" cuts at 0 and "B" has no slash (-1), so both give
        ' the root "/".
        Return If(cut <= 0, "/", path.Substring(0, cut))
    End Function
End Module
