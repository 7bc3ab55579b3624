Option Strict On
Option Explicit On 

Partial Class ProjectLibraryDataSet
End Class
