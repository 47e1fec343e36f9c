Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class RunTests

    <Theory>
    <InlineData(1)> <InlineData(2)> <InlineData(3)> <InlineData(4)> <InlineData(5)>
    Sub RunWithTheBatchFileMissingSaysSoAndStartsNothing(ByVal tab As Integer)
        Using form As Form = ShownForm()
            ' The path is relative to the fresh folder, so only this test's copy goes; for tab 3
            ' the message must name DedServer3.bat.
            File.Delete("DedServer" & tab & ".bat")

            ' Starting the missing file would throw out of the click.
            Assert.Equal("Error. Cannot proceed, unable to find file 'DedServer" & tab & ".bat'. Please reinstall the program and try again.", Click(form, "Run" & tab))
        End Using
    End Sub
End Class
