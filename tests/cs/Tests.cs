/*
 * Unit test confirming that LaserStatusValues keeps the success and base64 values assigned to it.
 */
using Microsoft.VisualStudio.TestTools.UnitTesting;

[TestClass]
public class Tests
{
    [TestMethod]
    public void LaserStatusHoldsWhatIsSet()
    {
        // Both members are assigned through an object initializer.
        var status = new dxp01sdk.LaserStatusValues { _success = 1, _base64Data = "AQID" };
        Assert.AreEqual(1, status._success);
        Assert.AreEqual("AQID", status._base64Data);
    }
}
