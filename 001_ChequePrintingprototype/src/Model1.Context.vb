''' <summary>
''' Model1Container is an Entity Framework object context for the "Model1Container" model that can
''' be built from the named config connection, a connection string or an existing EntityConnection,
''' and each constructor turns on lazy loading.
''' </summary>
Public Class Model1Container
    Inherits System.Data.Objects.ObjectContext

    Public Sub New()
        MyBase.New("name=Model1Container", "Model1Container")
        MyBase.ContextOptions.LazyLoadingEnabled = True
    End Sub

    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "Model1Container")
        MyBase.ContextOptions.LazyLoadingEnabled = True
    End Sub

    Public Sub New(ByVal connection As System.Data.EntityClient.EntityConnection)
        MyBase.New(connection, "Model1Container")
        MyBase.ContextOptions.LazyLoadingEnabled = True
    End Sub

End Class
