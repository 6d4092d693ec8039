Partial Class ChangeGDataSet

    Partial Class JournalDataTable

    End Class

    Partial Public Class JournalErrDataTable

    End Class

End Class
