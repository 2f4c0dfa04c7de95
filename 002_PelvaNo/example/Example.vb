' Reads a maps file, lists each map with its converters, scripts and files to install, and
' writes the set to a second file when one is named.
Module Example
    Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.WriteLine("usage: PelvaNoExample <maps file> [<copy to write>]")
            Return 1
        End If
        Dim details As New PelvaNoDetails()
        details.ReadXml(args(0))
        ' Each map's converters, scripts and file holders are its child rows, reached through the
        ' set's relations.
        For Each map As PelvaNoDetails.MapTableRow In details.MapTable
            ' IsdescriptionNull is checked first, so a map with no description prints a
            ' placeholder and the null column is never read.
            Console.WriteLine(If(map.IsdescriptionNull(), "(no description)", map.description))
            For Each converter As PelvaNoDetails.autoInstallRow In map.GetautoInstallRows()
                Console.WriteLine("  converter {0}: {1} ({2}, {3})", converter.mappingName, converter.converterSpec, converter.conversionType, If(converter.IsprocessTypeNull(), "no process type", converter.processType))
            Next
            For Each script As PelvaNoDetails.scriptInstallRow In map.GetscriptInstallRows()
                Console.WriteLine("  script {0} for {1}", script.filename, script.mappingName)
            Next
            ' Files sit two levels down: a map owns FilesToInstall holder rows, and each holder
            ' owns its FileToInstall rows.
            For Each holder As PelvaNoDetails.FilesToInstallRow In map.GetFilesToInstallRows()
                For Each file As PelvaNoDetails.FileToInstallRow In holder.GetFileToInstallRows()
                    Console.WriteLine("  file {0}", file.filename)
                Next
            Next
        Next
        ' The second argument is optional, and the set is saved only when it is given.
        If args.Length > 1 Then
            details.WriteXml(args(1))
            Console.WriteLine("written to {0}", args(1))
        End If
        Return 0
    End Function
End Module
