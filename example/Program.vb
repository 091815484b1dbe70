''' <summary>
''' Loads eight small bitmaps from the project resources into a dictionary keyed by matching names,
''' then prints one "name: WxH" line per entry with its pixel size. A repeated key in the
''' initializer would throw before anything prints.
''' </summary>
Module Program
    Sub Main()
        Dim images As New Dictionary(Of String, System.Drawing.Bitmap) From {
            {"calc_small", Global.My.Resources.calc_small},
            {"clipboard_very_small", Global.My.Resources.clipboard_very_small},
            {"clock_small", Global.My.Resources.clock_small},
            {"file_small", Global.My.Resources.file_small},
            {"folder_small", Global.My.Resources.folder_small},
            {"mail_small", Global.My.Resources.mail_small},
            {"print_small", Global.My.Resources.print_small},
            {"save_small", Global.My.Resources.save_small}}
        For Each image In images
            Console.WriteLine("{0}: {1}x{2}", image.Key, image.Value.Width, image.Value.Height)
        Next
    End Sub
End Module
