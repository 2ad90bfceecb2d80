/*
 * Reads the fields of a UDP discovery reply made of three '|'-separated parts: the second part is
 * a MAC address and the third a plant name that may end in a dash and one letter. The three
 * UDPListener methods each split the reply on their own and share no state. A reply that does not
 * split into exactly three parts gives an empty string or IotPlant.UNDEFINED. The byte constants
 * mark frame edges and field separators for the builders and parsers elsewhere in this partial
 * class.
 */
using System;
using System.Net.Sockets;
using System.Linq;
//
namespace GarnoBex
{
  //
  public  partial class BRIBELIADominaPlus
  {
    //
    public BRIBELIADominaPlus()
    {
    }
    //
    public const int DPLUS_BUFF_SIZE = 1500;
    //
    public const byte STX = 0x02;     // Start of text
    public const byte ETX = 0x03;     // End of text
    public const byte EOT = 0x04;     // End of transmission
    public const byte BEL = 0x07;     // Bell
    public const byte GS  = 0x1D;     // Group Separator (un carattere)
    public const byte RS  = 0x1E;     // Recird Separator (una stringa)
    //
    
    //-----------------------GET UDP LISTENER FUNCS-------------------------//
    //
    //
    public string UDPListener_getMacAddressFromUdpReply(string udpReply)
    {
      string[] splitted;
    //
      //retrieve macAddress from udpReply
      splitted = udpReply.Split('|');
      // Exactly three parts are needed, so a reply with an extra '|' in the plant name is rejected
      // as a whole.
      if(splitted.Length == 3) {
        return splitted[1];
      }
      return "";
    }
    //
    //                    
    //
    public string UDPListener_getPlantNameFromUdpReply(string udpReply)
    {
      string[] splitted;
      string plantName;
    //
      splitted = udpReply.Split('|');
      if(splitted.Length == 3) {
        plantName = splitted[2];
        //remove "-N/A" suffix 
        if ( (plantName.Length > 2) && (plantName[plantName.Length-2] == '-') ) {
          return plantName.Substring(0, plantName.Length-2);
        }
        return plantName;
      }
      return "";
    }
    //
    //
    public IotPlant UDPListener_getMeshDeviceFromUdpReply(string udpReply)
    {
      IotPlant device;
      string[] splitted;
      string plantName;
      //
      device = IotPlant.ROUTER;
      splitted = udpReply.Split('|');
      if(splitted.Length == 3) {
        plantName = splitted[2];
        //suffix "-A" means Access Point
        if ( (plantName.Length > 2) && (plantName[plantName.Length-2] == '-') ) {
          // For example "Home-A" gives ACCESS_POINT and "Home-N" gives ROUTER; a name with no dash
          // suffix stays ROUTER, the default set above.
          device = ( (plantName[plantName.Length-1] == 'A') ? IotPlant.ACCESS_POINT : IotPlant.ROUTER);
        }
      }
      else {
        device = IotPlant.UNDEFINED;
      }
      return device;
    }
  }
}   /* End of namespace */
