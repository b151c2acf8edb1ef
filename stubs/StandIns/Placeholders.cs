// Stand-in for namespaces of the third-party control and Modbus libraries that the programs import
// but never use; a separate assembly needs one type in each for the using lines to compile.
namespace Steware.Wincontrol.Annunciator { internal class Placeholder { } }
namespace Steware.Wincontrol.XmlAccess { internal class Placeholder { } }
namespace Steware_Modbus_Generic { internal class Placeholder { } }
