Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure

Public Class Model1ContainerTests

    <Fact>
    Public Sub ReachesExcelDatabaseThroughModel1MappingFiles()
        Using db As New Model1Container()
            ' Casting to IObjectContextAdapter exposes the underlying ObjectContext, whose
            ' MetadataWorkspace holds the conceptual model loaded from the mapping files.
            Dim model = CType(db, IObjectContextAdapter).ObjectContext.MetadataWorkspace
            Assert.Equal("Model1Container", model.GetEntityContainer("Model1Container", DataSpace.CSpace).Name)
            ' The connection's database name must be "excel".
            Assert.Equal("excel", db.Database.Connection.Database)
            ' A constant query proves the connection really opens and executes, not just that
            ' metadata loads.
            Assert.Equal(1, db.Database.SqlQuery(Of Integer)("SELECT 1").Single())
        End Using
    End Sub

End Class
