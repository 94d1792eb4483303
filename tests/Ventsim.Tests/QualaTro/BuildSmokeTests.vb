Imports Xunit

Namespace QualaTro
    Public Class BuildSmokeTests
        <Fact>
        Public Sub PartAssemblyLoads()
            Assert.NotNull(Reflection.Assembly.Load("QualaTro"))
        End Sub
    End Class
End Namespace
