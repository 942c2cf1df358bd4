''' <summary>
''' The back-test results handed to the huntercourse analysis form, which breaks them down by
''' course, jockey, trainer, race type and the other columns it reads.
''' </summary>
Module hunterresultsvariables

    Public resultsexportedbycourse As New DataTable

End Module
