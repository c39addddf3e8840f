Imports Microsoft.VisualStudio.TestTools.UnitTesting

<TestClass>
Public Class DefaultsTest
    <TestMethod>
    Public Sub UnassignedStateIsNoneAndRendererIsEvr()
        ' Unassigned enum locals default to zero, so None and Evr must be the zero-valued members.
        Dim state As PlayerState, shown As Renderer
        Assert.AreEqual(PlayerState.None, state)
        Assert.AreEqual(Renderer.Evr, shown)
    End Sub
End Class
