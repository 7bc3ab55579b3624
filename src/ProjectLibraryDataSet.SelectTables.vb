Partial Class ProjectLibraryDataSet
    Partial Public Class SelectBookReservationDataTable
    End Class

    Partial Class SelectGroupBookDataTable

    End Class

End Class
