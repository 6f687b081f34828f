' Entity Framework context that takes its connection and model from the configured Model1Container
' connection string.
Option Strict Off
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure

Partial Public Class Model1Container
    Inherits DbContext

    Public Sub New()
        MyBase.New("name=Model1Container")
    End Sub

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        ' Throwing here stops Code First from building a model from these classes.
        Throw New UnintentionalCodeFirstException()
    End Sub

End Class
