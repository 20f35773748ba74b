Imports Xunit
Imports Xunit.Abstractions
Imports Xunit.Sdk

<Assembly: TestCollectionOrderer("Pensioni2021.Tests.Ordine", "Pensioni2021.Tests")>
<Assembly: TestCaseOrderer("Pensioni2021.Tests.Ordine", "Pensioni2021.Tests")>

''' <summary>
''' The tests share the program's module state, as one run of the program does: the classes run in
''' the order below and each class's tests in the order they are written, wherever the checkout lies.
''' </summary>
Public Class Ordine
    Implements ITestCollectionOrderer, ITestCaseOrderer

    Private Shared ReadOnly Classi() As String = {"MenuInterrogativoTests", "DatiInputTests", "AnagrafeTests",
        "StampaTests", "PrevisioniSettoreTests", "InquadramentiTests", "ArchiviTests", "AvvioTests", "CalcolaTests", "EmolumentiCalcolaTests", "RisultatiTests", "MotivazioniTests", "SettaggioTests"}

    Public Function OrderTestCollections(ByVal testCollections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return testCollections.OrderBy(Function(c) Array.FindIndex(Classi, Function(n) c.DisplayName.EndsWith("." & n)))
    End Function

    Public Function OrderTestCases(Of TTestCase As ITestCase)(ByVal testCases As IEnumerable(Of TTestCase)) As IEnumerable(Of TTestCase) Implements ITestCaseOrderer.OrderTestCases
        Return testCases
    End Function
End Class
