Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EachImageIsEmbedded()
        For Each image In {My.Resources.calc_small, My.Resources.clipboard_very_small, My.Resources.clock_small, My.Resources.file_small,
                           My.Resources.folder_small, My.Resources.mail_small, My.Resources.print_small, My.Resources.save_small}
            ' Asserts throw, so the first image that is Nothing fails the test and leaves later
            ' images in the array unchecked.
            Assert.NotNull(image)
        Next
    End Sub
End Class
