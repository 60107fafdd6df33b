namespace dxp01sdk{
    /// <summary>
    /// Container class for information about the laser's current status 
    /// </summary>
    public class LaserStatusValues
    {
        public int _success;
        public string _base64Data;
    }
}
