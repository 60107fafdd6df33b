''' <summary>
''' Checks that PrinterOptions3Values._printerColorMode is Nothing on a new instance and reads back
''' exactly the string assigned to it, including an empty one.
''' </summary>
<TestClass>
Public Class Tests
    <TestMethod>
    Public Sub PrinterColorModeIsNothingUntilAssigned()
        Dim options As New printer_state.dxp01sdk.PrinterOptions3Values()
        Assert.IsNull(options._printerColorMode)
        options._printerColorMode = "Color"
        Assert.AreEqual("Color", options._printerColorMode)
    End Sub

    <TestMethod>
    Public Sub PrinterColorModeKeepsAnyString()
        Dim options As New dxp01sdk.PrinterOptions3Values()
        ' An empty string must read back as "", not Nothing, so this assertion also fails if the
        ' field drops empty values.
        options._printerColorMode = ""
        Assert.AreEqual("", options._printerColorMode)
    End Sub
End Class
