/*
 * Builds and parses the framed Latin-1 messages exchanged with a Domina Plus IoT plant. Each
 * request goes from a CreateMessage_IOT_* method through BuildCommand_IOT to CreateMessage, which
 * puts "IOT", GS and the parameters between STX and ETX, then adds a two-character hex checksum
 * and EOT. On receipt, DecapsulateMessage checks a frame's shape and checksum, and
 * ParseDplusCommand, which does no checking of its own, picks the family from the lowercase prefix
 * and passes the text to ParseIotMessage. ParseIotMessage splits on GS, fills the EventArgs type
 * for the two-letter reply code and raises the matching event.
 */
using System;
using System.Net.Sockets;
using System.Linq;
using System.Collections.Generic;
using System.Text;
//
namespace GarnoBex
{
  //
  public  partial class BRIBELIADominaPlus
  {
    //--------------------DOMINA PLUS 'IOT' Commands------------------//
    //
    private string encoding = "ISO-8859-1";
    /// <summary>
    /// Scratch frame buffer shared by EncapsulateMessage and CreateMessage; each call writes from
    /// index 0 and then returns a new array, so a returned frame is not changed by later calls. A
    /// frame longer than DPLUS_BUFF_SIZE bytes makes the write throw IndexOutOfRangeException.
    /// </summary>
    private byte[] output = new byte[DPLUS_BUFF_SIZE];
    //
    public enum CredentialsCheckResults
    {
      /// <summary>
      /// The "CC" reply parser casts the reply's numeric field straight to this enum, so a value
      /// outside 0..3 gives an unnamed enum value instead of an error.
      /// </summary>
      OK                 = 0,
      SSID_NOT_FOUND     = 1,
      WRONG_PASSWORD     = 2,
      TIMEOUT_ERROR      = 3,
    };
    //
    public enum MeshDevice
    {
      /// <summary>
      /// The "DL" reply parser casts the device's numeric mesh type to this enum, so the
      /// declaration order fixes the wire values: NODE is 0, ROOT_NODE 1 and so on up to TEMP_RC 5.
      /// </summary>
      NODE,
      ROOT_NODE,
      TEMP_ROOT_NODE,     /* Internal use (SC Repower) */
      ACCESS_POINT,
      TEMP_ACCESS_POINT,  /* Internal use (SC Repower) */
      TEMP_RC,            /* Internal use (SC Repower) */
      //
      UNDEFINED = 0xff
    }
    //
    public enum IotPlant
    {
      /// <summary>
      /// Returned by UDPListener_getMeshDeviceFromUdpReply; UNDEFINED is used only when the UDP
      /// reply does not have exactly three parts.
      /// </summary>
      ACCESS_POINT,
      ROUTER,
      UNDEFINED = 0xff
    }
    //
    //--------------------DOMINA PLUS 'IOT' Internal Functions------------------//
    //
    //
    private string GetMeshDeviceString(MeshDevice dest)
    {
      // Only these three destinations have a letter; every other MeshDevice value, UNDEFINED and
      // the TEMP_ values included, gives an empty string, so the command carries an empty
      // destination field.
      switch(dest) {
        case MeshDevice.ACCESS_POINT:
          return "A";
        case MeshDevice.ROOT_NODE:
          return "R";
        case MeshDevice.NODE:
          return "N";
      }
      return "";
    }
    //
    //
    private byte Bin2Ascii(byte value)
    {
      // Turns one nibble into an uppercase hex digit: 7 + 48 = 55 ('7') and 11 + 55 = 66 ('B').
      // Inputs above 15 give characters past 'F'.
      return (byte)(value + (value > 9 ? 55 : 48));
    }
    //
    //
    private byte Ascii2Bin(byte asc)
    {
      // The inverse of Bin2Ascii for '0'..'9' and 'A'..'F': 'B' (66) - 55 = 11 and '7' (55) - 48 =
      // 7. It expects uppercase digits as Bin2Ascii produces them.
      return (byte)(asc - (asc > 57 ? 55 : 48));
    }
    //
    //
    private byte CalculateCRC(byte[] data, int len)
    {
      // XORs the first len bytes together and subtracts the result from 255, which flips its bits.
      // Example: 0x02 ^ 0x41 ^ 0x03 = 0x40, and 255 - 64 = 191 = 0xBF, sent as 'B' 'F'. With len 0
      // the result is 255.
      int i = 0;
      int crc = 0;
      //
      for (i=0; i<len; i++) {
        crc ^= (int)data[i] & 255;
      }
      crc = 255 - crc;
      return (byte)crc;
    }
    //
    //
    private bool IsStringEncoded(string input)
    {
      // A field counts as encoded only when its first character is BEL; an empty field is treated
      // as plain text.
      return (input.Length > 0 && input[0] == BEL) ? true : false;
    }
    //
    //
    private string DecodeString(string input)
    {
      // Drops the leading BEL marker and shifts every later character back within its class.
      // Letters go back 5 places at even output positions and 2 at odd ones, digits go back 9 and
      // 6, all wrapping around, and other characters are kept. Example: BEL,'F','c','9' gives 'A'
      // (5+21=26 mod 26), 'a' (2+24 mod 26) and '0' (9+1 mod 10), so "Aa0". Callers pass only
      // strings that IsStringEncoded accepts, so the length is at least 1.
      int old_k, new_k;
      char[] out_string = new char[input.Length];
      for (int i = 0; i < input.Length - 1; i++)
      {
        // The shift depends only on the output position's parity: old_k is for letters and new_k
        // for digits.
        old_k = (i % 2 != 0) ? 2 : 5;
        new_k = (i % 2 != 0) ? 6 : 9;

        /* [A..Z] */
        if ((input[i+1] >= 'A') && (input[i+1] <= 'Z'))
          out_string[i] = (char)((input[i+1] - 'A' + (26 - old_k)) % 26 + 'A');
        /* [a..z] */
        else if ((input[i+1] >= 'a') && (input[i+1] <= 'z'))
          out_string[i] = (char)((input[i+1] - 'a' + (26 - old_k)) % 26 + 'a');
        /* [0..9] */
        else if ((input[i+1] >= '0') && (input[i+1] <= '9'))
          out_string[i] = (char)((input[i+1] - '0' + (10 - new_k)) % 10 + '0');
        /* else */
        else
          out_string[i] = input[i+1];
      }
      string temp_str = new string(out_string);
      // out_string has one slot more than needed because the marker is dropped; the last slot is
      // cut off here. A lone BEL gives "".
      return temp_str.Substring(0, input.Length - 1);
    }
    //
    //
    public byte[] EncapsulateMessage(string BRIBELIABusAsciiCmd, string payload)
    {
      // Frame layout: STX, command bytes, then GS and the payload only when the payload is not
      // empty, then ETX, two hex checksum characters and EOT. For example, command "X" with an
      // empty payload gives STX 'X' ETX c1 c2 EOT.
      int output_len = 0;
      int i = 0;
      int crc;
      byte[] byteCmd = new byte[4];
      //
      byteCmd = Encoding.GetEncoding(encoding).GetBytes(BRIBELIABusAsciiCmd);
      byte[] payloadCmd = Encoding.GetEncoding(encoding).GetBytes(payload);
      //
      output[output_len++] = STX;
      //
      for (i=0; i<byteCmd.Length; i++) {
        output[output_len++] = byteCmd[i];
      }
      if (payloadCmd.Length != 0) {
        output[output_len++] = GS;
        for (i=0; i<payloadCmd.Length; i++) {
          output[output_len++] = payloadCmd[i];
        }
      }
      output[output_len++] = ETX;
      // The checksum covers every byte from STX through ETX inclusive, which is what
      // DecapsulateMessage recomputes over length minus 3.
      crc = CalculateCRC(output, output_len);
      //
      output[output_len++] = (byte)Bin2Ascii((byte)((crc & 0xF0) >> 4));
      output[output_len++] = (byte)Bin2Ascii((byte)(crc & 0x0F));
      output[output_len++] = EOT;
      //
      /* We need to send the output as 'strings' */
      string dataToSend = Encoding.GetEncoding(encoding).GetString(output, 0, output_len);
      return Encoding.GetEncoding(encoding).GetBytes(dataToSend);
    }
    //
    //
    public bool DecapsulateMessage(byte[] buffer)
    {
      // Returns true only if the frame starts with STX, ends with EOT and its checksum matches; it
      // does not parse the content. An empty array throws on buffer[0].
      bool result = false;
      byte rcv_CRC = 0;
      byte calc_CRC = 0;
      int buffer_len = buffer.Length;
      //
      if (buffer[0] == STX && buffer[buffer_len-1] == EOT)
      {
        // The last three bytes before EOT are read backwards: buffer_len-2 is the low nibble and
        // buffer_len-3 the high nibble, so "...ETX 'B' 'F' EOT" gives 0xB0 + 0x0F = 0xBF.
        rcv_CRC = Ascii2Bin(buffer[buffer_len - 2]);
        byte tmp_CRC = (byte)((Ascii2Bin(buffer[buffer_len - 3]) << 4) + rcv_CRC);
        // Length minus 3 leaves out the two checksum characters and EOT, so the range ends at ETX
        // as in the builders.
        calc_CRC = CalculateCRC(buffer, buffer_len - 3);
        if (tmp_CRC == calc_CRC) {
          result = true;
        }
        else {
          // Failures are only written to the console; the caller sees false and nothing else.
          Console.WriteLine("Errore di CRC");
        }
      }
      else {
        Console.WriteLine("Errore nella formattazione del pacchetto DominaPlus");
      }
      return result;
    }
    //
    //
    //--------------------DOMINA PLUS MESSAGES SEND------------------//
    //
    //
    private byte[] CreateMessage(string commParRecord, string lastRecords)
    {
      // Same framing as EncapsulateMessage, but the first part is copied as is, with no GS added,
      // and the second part is joined with RS instead of GS. BuildCommand_IOT always passes an
      // empty second part, so IOT requests never contain RS.
      int output_len = 0;
      int i = 0;
      byte[] byteCmd = new byte[4];
      int crc;
      //

      byte[] commParRecordCmd = Encoding.GetEncoding(encoding).GetBytes(commParRecord);
      byte[] lastRecordsCmd = Encoding.GetEncoding(encoding).GetBytes(lastRecords);
      //
      output[output_len++] = STX;
      //
      if (commParRecordCmd.Length != 0) {
        for (i=0; i<commParRecordCmd.Length; i++) {
          output[output_len++] = commParRecordCmd[i];
        }
      }
      // RS and the second part are added only when that part is not empty.
      if (lastRecordsCmd.Length != 0) {
        output[output_len++] = RS;
        for (i=0; i<lastRecordsCmd.Length; i++) {
          output[output_len++] = lastRecordsCmd[i];
        }
      }
      output[output_len++] = ETX;
      crc = CalculateCRC(output, output_len);
      //
      output[output_len++] = (byte)Bin2Ascii((byte)((crc & 0xF0) >> 4));
      output[output_len++] = (byte)Bin2Ascii((byte)(crc & 0x0F));
      output[output_len++] = EOT;
      //
      /* We need to send the output as 'strings' */
      string dataToSend = Encoding.GetEncoding(encoding).GetString(output, 0, output_len);
      return Encoding.GetEncoding(encoding).GetBytes(dataToSend);
    }
    //
    //
    private byte[] BuildCommand_IOT(string parameters)
    {
      //
      string commParRecord = "IOT" + (char)GS + parameters;
      string lastRecords = "";
      return CreateMessage(commParRecord, lastRecords);
    }
    //
    //                                  
    public byte[] CreateMessage_IOT_VerifyPresenceOf(MeshDevice dest)
    {
      // Asks for presence of the given destination as "DV" GS letter. A TEMP_ or UNDEFINED value
      // yields "DV" GS followed by nothing.
      string parameters = "DV" + (char)GS + GetMeshDeviceString(dest);
      return BuildCommand_IOT(parameters);
    }
    //
    public byte[] CreateMessage_IOT_GetDeviceList()
    {
      //
      string parameters = "DL";
      // "DL" has no parameters; the reply comes back as a series of DL messages, each raising
      // MessageReceived_iot_GetDeviceListPartialAnswer with STARTED, RECEIVING per device, or
      // FINISHED status.
      return BuildCommand_IOT(parameters);
    }
    //
    public byte[] CreateMessage_IOT_ConfirmDevice(MeshDevice dest, string mac, string ssid, string pwd, string meshId, string name, string address, string uid)
    {
      //
      string parameters = "";
      //
      if (dest == MeshDevice.NODE) {
       /* PARAMETERS: [ <MAC> | <SSID_ROUTER> | <Password_ROUTER> | < Mesh_Id > | Nome dell’impianto | Indirizzo IP | UID ]*/
       parameters = "SD" + (char)GS + GetMeshDeviceString(dest) + (char)GS + mac + (char)GS + ssid + (char)GS + pwd + (char)GS + meshId + (char)GS + name + (char)GS + address + (char)GS + uid;
      }
      else {
        /* PARAMETERS: [{<MAC>}|<SSID> | <Password> | <Mesh_Id> | <Nome_Impianto> | <Indirizzo_IP> | <UID>] */
        parameters = "SD" + (char)GS + GetMeshDeviceString(dest) + (char)GS + ssid + (char)GS + pwd + (char)GS + meshId + (char)GS + name + (char)GS + address + (char)GS + uid;
      }
      // Only a NODE destination carries the MAC as the first field after the letter; other
      // destinations begin with the SSID. The SD reply parser expects the same layout: 9 fields
      // for 'N', 8 for 'A' and 'R'.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_FixDeviceAs(MeshDevice dest)
    {
      // The reply parser marks success only when the third GS field is exactly "OK".
      string parameters = "FX" + (char)GS + GetMeshDeviceString(dest);
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetSettingsPassword()
    {
      string parameters = "GP";
      // The "GP" reply is read as one value after the code; any other field count leaves the
      // event's password null, since that EventArgs type has no constructor.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetSettingsPassword(string password)
    {
      // The password goes in unescaped, so a GS byte inside it would split it into two fields.
      string parameters = "SP" + (char)GS + password;
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetCloudParameters()
    {
      string parameters = "GC";
      // The "GC" reply may have 6 or 7 fields, the 7th being the SSL flag; plant code and password
      // in it may be BEL-encoded and are decoded by DecodeString.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetCloudParameters(bool enable, string ipAddr, string plantCode, string password, bool ssl_enable)
    {
      // Field order after "SC": enable flag, address, plant code, password, SSL flag; both flags
      // are sent as "1" or "0".
      string parameters = "SC" + (char)GS + (enable ? "1" : "0") + (char)GS + ipAddr + (char)GS + plantCode + (char)GS + password + (char)GS + (ssl_enable ? "1" : "0");
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetSupervisorParameters()
    {
      string parameters = "GS";
      // The reply is parsed in the "GS" branch of ParseIotMessage; that two-letter code is
      // unrelated to the GS separator byte.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetSupervisorParameters(bool enable, string ipAddr, string port)
    {
      // Field order after "SS": enable flag as "1"/"0", address, port. The port is passed as text
      // and not validated.
      string parameters = "SS" + (char)GS + (enable ? "1" : "0") + (char)GS + ipAddr + (char)GS + port;
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_DeviceReset(string macAddr)
    {
      string parameters = "DR" + (char)GS + macAddr;
      // The MAC is sent as given; this layer does not check its format.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetNetworkConfigurationParameters()
    {
      string parameters = "NP";
      // The "NP" reply carries SSID, password and mesh id, each of which may be BEL-encoded and is
      // decoded when it is.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetDebugInfo(string macAddr)
    {
      string parameters = "DB" + (char)GS + macAddr;
      // The "DB" reply is accepted with 21, 29, 33 or 34 GS fields; see the DB branch of
      // ParseIotMessage.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_IdentifyDevice(string macAddr)
    {
      /* < Identificazione dei dispositivi (‘ID’) > ::=  Comando per la trasmissione di un messaggio alla pianta con le informazioni per l’identificazione del dispositivo (MAC ADDRESS, TIPO, INDIRIZZO, UID, FALG OTA).  */      
      string parameters = "ID" + (char)GS + macAddr;
      // Builds "ID" GS MAC. No reply branch for "ID" exists in ParseIotMessage, so a reply to it
      // raises no event.
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_ChangeDeviceName(string macAddr, string name)
    {
      string parameters = "DN" + (char)GS + macAddr + (char)GS + name;
      // Neither value is escaped, so GS or control bytes inside the name would break the field
      // layout.
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetAllRoutineNames()
    {
      // "RO" subcodes: G reads all names, S sets one, C clears one. Only the G reply is parsed; S
      // and C replies fall through every branch and raise no event.
      string parameters = "RO" + (char)GS + "G";
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetRoutineName(int num, string name)
    {
      // The routine number is sent in decimal text; its range is not checked here.
      string parameters = "RO" + (char)GS + "S" + (char)GS + num.ToString() + (char)GS + name;
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_ClearRoutineName(int num)
    {
      string parameters = "RO" + (char)GS + "C" + (char)GS + num.ToString();
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetRoomsTable()
    {
      string parameters = "RT" + (char)GS + "L";
      // "RT" subcodes: L lists, C creates, M renames, D deletes, A associates. Only the L reply is
      // parsed into MessageReceived_iot_GetRoomsTable.
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_CreateNewRoom(string name)
    {
      string parameters = "RT" + (char)GS + "C" + (char)GS + name;
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_ModifyRoomName(int id, string name)
    {
      // Room ids go out in decimal here, while the DL reply gives a device's room id in hex, so id
      // 10 is sent as "10" but received as "A".
      string parameters = "RT" + (char)GS + "M" + (char)GS + id.ToString() + (char)GS + name;
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_DeleteRoom(int id)
    {
      string parameters = "RT" + (char)GS + "D" + (char)GS + id.ToString();
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_AssociateRoom(string macAddr, int id)
    {
      string parameters = "RT" + (char)GS + "A" + (char)GS + macAddr + (char)GS + id.ToString();
      // Field order is MAC then room id, the reverse of ModifyRoomName's id then name.
      return  BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetPlantName()
    {
      string parameters = "GN";
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetPlantName(string name)
    {
      string parameters = "SN" + (char)GS + name;
      // The "GN" reply parser expects exactly one value after the code.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetMeshNodesNumber()
    {
      string parameters = "NM";
      // The "NM" reply value is parsed as an unsigned decimal and cast to int.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetMeasurementsPower()
    {
      string parameters = "GM" + (char)GS + "P";
      // Builds "GM" GS "P". ParseIotMessage has no "GM" branch, so the reply raises no event.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetWifiInfo()
    {
      string parameters = "WI";
      // The "WI" reply needs 6 fields; channel and RSSI are parsed as signed decimal.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetSecureNetworkConfigurationParameters(string pin)
    {
      string parameters = "NQ" + (char)GS + pin;
      // The "NQ" reply raises the same event as "NP", but its fields are used as received with no
      // BEL decoding, and a lone "FAIL" leaves result false.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetRouterChangeParameters(MeshDevice dest, string mac, string ssid, string pwd)
    {
      string parameters;
      //
      if (dest == MeshDevice.NODE) {
        // As in ConfirmDevice, only a NODE destination carries the MAC before SSID and password.
        parameters = "RC" + (char)GS + GetMeshDeviceString(dest) + (char)GS + mac + (char)GS + ssid + (char)GS + pwd;
      }
      else {
        parameters = "RC" + (char)GS + GetMeshDeviceString(dest) + (char)GS + ssid + (char)GS + pwd;
      }
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetTaskMemoryConsumption(string macAddr)
    {
      string parameters = "TM" + (char)GS + macAddr;
      // The "TM" reply branch reads fields 1 to 10 without checking the count, so a shorter reply
      // throws IndexOutOfRangeException.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetThermostatsTable()
    {
      string parameters = "TT" + (char)GS;
      // The trailing GS leaves an empty last field after "TT".
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_CredentialsCheck(string ssid, string password)
    {
      string parameters = "CC" + (char)GS + ssid + (char)GS + password;
      // The "CC" reply's single value is cast to CredentialsCheckResults.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_GetLanParameters()
    {
      string parameters = "GL";
      // The "GL" reply needs 6 fields; the first value counts as fixed IP when it parses to an
      // integer above 0.
      return BuildCommand_IOT(parameters);
    }
    //
    //
    public byte[] CreateMessage_IOT_SetLanParameters(int fixedID, string ipAddr, string netmask, string gw, string dns)
    {
      // fixedID is sent in decimal text. The "SL" reply sets is_set only when it has exactly one
      // value, true when that value is "OK".
      string parameters = "SL" + (char)GS + fixedID.ToString() + (char)GS + ipAddr + (char)GS + netmask + (char)GS + gw + (char)GS + dns;
      return BuildCommand_IOT(parameters);
    }
    //
    //--------------PARSE DOMINA PLUS MESSAGE----------------//
    //
    //
    public void ParseDplusCommand(byte[] buffer)
    {
      // Expects a whole frame: byte 0 STX, bytes 1-3 the lowercase family prefix, then either a
      // fourth prefix character or GS at byte 4. The checksum is not checked here.
      char[] buff = new char[5];
      int offset = 0;
      buff[0] = (char)buffer[1];
      buff[1] = (char)buffer[2];
      buff[2] = (char)buffer[3];
      // If byte 4 is not GS, text starts at byte 5. If it is GS and byte 6 is also GS, the one
      // character at byte 5 and that second GS are skipped, so text starts at 7; otherwise text
      // starts at 5, just after the first GS.
      if (buffer[4] != GS) {
        buff[3] = (char)(buffer[4]);
        buff[4] = (char)(0);
        offset = 5;
      } else {
        buff[3] = (char)(0);
        if (buffer[6] == GS) {
         offset = 7;
        } else {
         offset = 5;
        } 
      }
      // Matching is case-sensitive and only "iot", "abm" and "ota" are handled; any other prefix
      // is dropped with no event.
      if (buff[0] == 'i' && buff[1] == 'o' && buff[2] == 't') {
        // The 4 subtracted bytes are ETX, two checksum characters and EOT. Example: STX i o t GS G
        // N GS X ETX c1 c2 EOT has length 13, byte 6 is 'N', so offset 5 and count 13-5-4 = 4 give
        // "GN" GS "X".
        ParseIotMessage(Encoding.GetEncoding(encoding).GetString(buffer, offset, buffer.Length - offset - 4));
      }
      else if (buff[0] == 'a' && buff[1] == 'b' && buff[2] == 'm') {
        ParseAbmMessage(Encoding.GetEncoding(encoding).GetString(buffer, offset, buffer.Length - offset - 4));
      }
      else if (buff[0] == 'o' && buff[1] == 't' && buff[2] == 'a') { 
        ParseOtaMessage(Encoding.GetEncoding(encoding).GetString(buffer, offset, buffer.Length - offset - 4));
      } 
    }
    //
    //
    public class EventArgs_MessageReceived_iot_VerifyPresenceOf : EventArgs
    {
      /// <summary>
      /// result is true only for complete 'A', 'R' or 'N' replies; a 'A' FAIL reply fills n and
      /// macAddr but leaves result false.
      /// </summary>
      public bool result;
      public MeshDevice dest;
      public int n;
      public string macAddr;
      public string ipAddr;
      public EventArgs_MessageReceived_iot_VerifyPresenceOf()
      {
        result = false;
        dest = MeshDevice.UNDEFINED;
        n = 0;
        macAddr = "";
        ipAddr = "";
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_VerifyPresenceOf>  MessageReceived_iot_VerifyPresenceOf;
    //
    //
    public class EventArgs_MessageReceived_iot_ConfirmDevice : EventArgs
    {
      /// <summary>
      /// The constructor leaves macAddr null; only an 'N' reply sets it.
      /// </summary>
      public bool result;
      public MeshDevice dest;
      public string macAddr;
      public string ssid;
      public string pwd;
      public string mesh_id;
      public string name;
      public string addr;
      public string uid;
      //
      public EventArgs_MessageReceived_iot_ConfirmDevice()
      {
        result = false;
        dest = MeshDevice.UNDEFINED;
        ssid = "";
        pwd = "";
        mesh_id = "";
        name = "";
        addr = "";
        uid = "";
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_ConfirmDevice>  MessageReceived_iot_ConfirmDevice;
    //
    //
    public class EventArgs_MessageReceived_iot_FixDeviceAs : EventArgs
    {
      public bool result;
      public MeshDevice dest;
      public EventArgs_MessageReceived_iot_FixDeviceAs()
      {
        result = false;
        dest = MeshDevice.UNDEFINED;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_FixDeviceAs>  MessageReceived_iot_FixDeviceAs;
    //
    //
    public enum DeviceListStatus
    {
      /// <summary>
      /// Order for one "DL" request: STARTED for subcode 'S', RECEIVING once per device for 'I',
      /// FINISHED for 'E'. IDLE is only the constructor default and stays so for any other subcode.
      /// </summary>
      IDLE,
      STARTED,
      RECEIVING,
      FINISHED
    }
    //
    //
    public class EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer : EventArgs
    {
      public bool result;
      public DeviceListStatus status;        /* IDLE, STARTED, RECEIVING, FINISHED */
      public string index;          /* Numero progressivo del dispositivo */
      public string macAddr;        /* MAC */ /*     ‘|’          +
                                                <Tipo_Mesh(6)>      + 
                                                ‘|’                 +
                                                <Nome_Campo(20)>    +
                                                ‘|’                 +
                                                <Tipo_Disp(2)>      +
                                                ‘|’                 +
                                                <Indirizzo(2)>      +
                                                ‘|’                 +
                                                <UID(4)>            +
                                                ‘|’                 +
                                                <UABC(4)>           +
                                                ‘|’                 +
                                                <Vivo(1)>           +
                                                ‘|’                 +
                                                <FWver(8)>          +
                                                ‘|’                 +
                                                <Anony(5)>         */
      public MeshDevice meshType;   /* ACCESS_POINT, ROOT_NODE, NODE */
      public string name;           /* <nome campo 20> */
      public string devType;        /* <tipo Domina plus device> */
      public string address;        /* <indirizzo in HEX ('FF' per modulo WiFi) > */
      public string uid;            /* <UID> */
      public string uabc;           /* <uabc> */
      public bool alive;            /* < vivo o fuori da CasaBlau Cloud> */
      public string fwVer;          /* <Fw ver R xx/yy C zz>*/
      public string devStatus;      /* <Anonymity info> */
      /// <summary>
      /// Stays 0 when the device entry has no 13th field.
      /// </summary>
      public int    roomId;         /* <id stanza in cui è inserito il modulo> */
      //
      public EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer()
      {
        result = false;
        status = DeviceListStatus.IDLE;
        index = "";
        macAddr = "";
        meshType = MeshDevice.UNDEFINED;
        name = "";
        devType = "";
        address = "";
        uid = "";
        uabc = "";
        alive = false;
        fwVer = "";
        devStatus = "";
        roomId = 0;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer>  MessageReceived_iot_GetDeviceListPartialAnswer;
    //
    //
    public class EventArgs_MessageReceived_iot_GetSupervisorParameters : EventArgs
    {
      public bool result;
      public bool enable;
      public string ipAddr;
      public string port;
      public string status;
      //
      public EventArgs_MessageReceived_iot_GetSupervisorParameters()
      {
        result = false;
        enable = false;
        ipAddr = "";
        port = "";
        status = "";
      }
    }
    //
    public event EventHandler<EventArgs_MessageReceived_iot_GetSupervisorParameters>  MessageReceived_iot_GetSupervisorParameters;
    //
    //
    public class EventArgs_MessageReceived_iot_GetCloudParameters : EventArgs
    {
      public bool result;
      public bool enable;
      public string ipAddr;
      public string plantCode;
      public string pwd;
      public string status;
      public bool ssl_enable;
      //
      public EventArgs_MessageReceived_iot_GetCloudParameters()
      {
        result = false;
        enable = false;
        ipAddr = "";
        plantCode = "";
        pwd = "";
        status = "";
        ssl_enable = false;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetCloudParameters>  MessageReceived_iot_GetCloudParameters;
    //
    //
    public class EventArgs_MessageReceived_iot_GetSettingsPassword : EventArgs
    {
      public bool result;
      /// <summary>
      /// No constructor here, so password is null and result false unless a two-field "GP" reply
      /// fills them.
      /// </summary>
      public string password;
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetSettingsPassword>  MessageReceived_iot_GetSettingsPassword;
    //
    public class EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters : EventArgs
    {
      public bool result;
      public string ssid;
      public string password; 
      public string meshId; 
      //
      public EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters()
      {
        result = false;
        ssid = "";
        password = ""; 
        meshId = ""; 
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters>  MessageReceived_iot_GetNetworkConfigurationParameters;
    //
    public class EventArgs_MessageReceived_iot_GetDebugInfo : EventArgs
    {
      /* { <MAC> ‘|’ <Tipo_Disp> ‘|’ <Indirizzo> ‘|’ <UID> ‘|’ <OTA ready> ‘|’ <Giorni> ‘|’ <Ore> ‘|’ <Minuti> ‘|’ <Secondi> ‘|’ <Heap> ‘|’ <Connessione attiva con Server WebSocket> ‘|’ <Connessione attiva con Server TCP> ‘|’ <Status connessione Supervisore> ‘|’ <Status connessione cloud>||<Tensione Tensione> ‘|’<corrente> ‘|’<potenza attiva> ‘|’<potenza a radiofrequenza> ‘|’ <radiofrequenza> ‘|’ <Qualità del collegamento wifi (RSSI)> ‘|’ <Livello della rete mesh al quale è connesso il dispositivo> ‘|’ <Mac address del dispositivo di layer superiore> ‘|’ <fattore potenza> ‘|’ <Versione del firmware> ‘|’ <Temperatura chip> ‘|’ <Minimo valore di heap raggiunto dal boot (pro9 e pro10)> ‘|’ <Numero disconessioni per disconnessione parent> ‘|’ <Numero disconessioni per disconnessione supervIsore closedByPeer> ‘|’ <Numero disconessioni per disconnessione supervisore keepalive> ‘|’ <Numero disconessioni per disconnessione supervisore recvError> ‘|’ <Numero disconessioni per disconnessione Cloud closedByPeer> ‘|’ <Numero disconessioni per disconnessione Cloud keepalive> ‘|’ <Numero disconessioni per disconnessione Cloud recvError> ‘|’ <Task esecuzione> ‘|' <commSecCore> }. */      
      //
      public bool result;
      public string macAddr;
      public string devType;          /* <Tipo modulo Domina plus> */
      public string address;          /* <Indirizzo> */
      public string uid;              /* <UID> */
      public string ota;              /* < OTA ready> */
      public string days;             /* <Giorni> */
      public string hours;            /* <Ore> */
      public string min;              /* <Minuti> */
      public string sec;              /* <Secondi> */
      public string heap;             /* <Heap> */
      public string WSSrvConn;        /* <WebSocket_srv_conn> */
      public string TCPSrvConn;       /* <TCP_srv_conn> */
      public string supervStatus;     /* <Status connessione supervisore> */
      public string cloudStatus;      /* <Status connessione cloud> */
      public string volt;             /* <Voltage> */
      public string curr;             /* <Corrente> */
      public string pwr;              /* <Potenza attiva> */
      public string rssi;             /* <Indicazione della qualità del collegamento wifi (RSSI)> */
      public string layer;            /* <Livello della rete mesh al quale è connesso il dispositivo> */
      public string minHeap;                              /* <Heap minimo dal boot> */ 
      public string parentDisconnectionCounter;           /* <Numero disconessioni per disconnessione parent> */
      public string supervClosedByPeerDisconnectionCounter;   /* <Numero disconessioni per disconnessione supervisore closedByPeer > */
      public string supervKeepaliveDisconnectionCounter;      /* <Numero disconessioni per disconnessione supervisore keepalive> */
      public string supervRecvErrorDisconnectionCounter;      /* <Numero disconessioni per disconnessione supervisore recvError> */
      public string cloudClosedByPeerDisconnectionCounter;    /* <Numero disconessioni per disconnessione cloud closedByPeer > */
      public string cloudKeepaliveDisconnectionCounter;       /* <Numero disconessioni per disconnessione cloud keepalive> */
      public string cloudRecvErrorDisconnectionCounter;       /* <Numero disconessioni per disconnessione cloud recvError> */
      public string parentMacAddr;   /* <Mac address del dispositivo di layer superiore> */
      public string powerFactor;     /* <fattore potenza> */
      public string fwVer;           /* <Versione del firmware> */
      public string chipTemp;        /* <Temperatura chip> */
      public string execTask;        /* <Task esecuzione> */
      public string commSecCore;     /* <commSecCore> */
      //
      public EventArgs_MessageReceived_iot_GetDebugInfo()
      {
        result = false;
        macAddr = "";
        devType = "";
        address = "";
        uid = "";
        ota = "";
        days = "";
        hours = "";
        min = "";
        sec = "";
        heap = "";
        WSSrvConn = "";
        TCPSrvConn = "";
        supervStatus = "";
        cloudStatus = "";
        volt = "";
        curr = "";
        pwr = "";
        rssi = "";
        layer = "";
        minHeap = "";
        parentDisconnectionCounter = "";
        supervClosedByPeerDisconnectionCounter = "";
        supervKeepaliveDisconnectionCounter = "";
        supervRecvErrorDisconnectionCounter = "";
        cloudClosedByPeerDisconnectionCounter = "";
        cloudKeepaliveDisconnectionCounter = "";
        cloudRecvErrorDisconnectionCounter = "";
        parentMacAddr = "";
        powerFactor = "";
        fwVer = "";
        chipTemp = "";
        execTask = "";
        commSecCore = "";
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetDebugInfo>  MessageReceived_iot_GetDebugInfo;
    //
    public const int NUM_ROUTINE = 16;
    public const int ROUTINE_NAME_LEN = 20;
    public class EventArgs_MessageReceived_iot_GetAllRoutineNames : EventArgs
    {
      public bool result;
      /// <summary>
      /// Sized with the literal 16, which must stay equal to NUM_ROUTINE, as the constructor loop
      /// and parser index up to NUM_ROUTINE.
      /// </summary>
      public string[] name = new string[16];
      //
      public EventArgs_MessageReceived_iot_GetAllRoutineNames()
      {
        result = false;
        for (int i=0; i<NUM_ROUTINE; i++) {
          name[i] = "";
        }
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetAllRoutineNames>  MessageReceived_iot_GetAllRoutineNames;
    //
    //
    public const int NUM_ROOMS = 16;
    public const int ROOM_NAME_LEN = 20;
    public class EventArgs_MessageReceived_iot_GetRoomsTable : EventArgs
    {
      public bool result;
      /// <summary>
      /// Sized with the literal 16, which must stay equal to NUM_ROOMS, for the same reason as the
      /// routine names.
      /// </summary>
      public string[] name = new string[16];  // memorizza i nomi delle stanze
      //
      public EventArgs_MessageReceived_iot_GetRoomsTable()
      {
        result = false;
        for (int i=0; i<NUM_ROOMS; i++) {
          name[i] = "";
        }
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetRoomsTable>  MessageReceived_iot_GetRoomsTable;
    //
    public class EventArgs_MessageReceived_iot_GetMeshNodesNumber : EventArgs
    {
      public  bool result;
      public  int nodesNumber;
      //
      public EventArgs_MessageReceived_iot_GetMeshNodesNumber()
      {
        result = false;
        nodesNumber = 0;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetMeshNodesNumber>  MessageReceived_iot_GetMeshNodesNumber;
    //
    public class EventArgs_MessageReceived_iot_GetPlantName : EventArgs
    {
      public bool result;
      public string plantName;
      public EventArgs_MessageReceived_iot_GetPlantName()
      {
        result = false;
        plantName = "";
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetPlantName>  MessageReceived_iot_GetPlantName;
    //
    //
    public class EventArgs_MessageReceived_iot_NotifyStatus : EventArgs
    {
      public bool result;
      public string macAddr;
      public bool alive;
      public int uid;
      public int fw;
      public int onOffStatus;
      public EventArgs_MessageReceived_iot_NotifyStatus()
      {
        result = false;
        macAddr = "";
        alive = false;
        uid = 0;
        fw = 0;
        onOffStatus = 0;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_NotifyStatus>  MessageReceived_iot_NotifyStatus;
    //
    //
    public class EventArgs_MessageReceived_iot_NotifyConnNotAvailable : EventArgs
    {
      public bool result;
      /// <summary>
      /// Filled with every GS field after the first of a "NAC" reply, in order; stays empty when
      /// the reply has no such fields.
      /// </summary>
      public List<string> ip_addresses;
      public EventArgs_MessageReceived_iot_NotifyConnNotAvailable()
      {
        result = false;
        ip_addresses = new List<string>();
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_NotifyConnNotAvailable>  MessageReceived_iot_NotifyConnNotAvailable;
    //
    public class EventArgs_MessageReceived_iot_NotifyConnTemporaryNotAvailable : EventArgs
    {
      public bool result;
      public EventArgs_MessageReceived_iot_NotifyConnTemporaryNotAvailable()
      {
        result = false;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_NotifyConnTemporaryNotAvailable>  MessageReceived_iot_NotifyConnTemporaryNotAvailable;
    //
    //
    public class EventArgs_MessageReceived_iot_GetWifiInfo : EventArgs
    {
      public bool result;
      public string ipAddr;
      public string netmask;
      public string gateway;
      public int channel;
      public int rssi;
      public EventArgs_MessageReceived_iot_GetWifiInfo()
      {
        result = false;
        ipAddr = "";
        netmask = "";
        gateway = "";
        channel = 0;
        rssi = 0;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetWifiInfo>  MessageReceived_iot_GetWifiInfo;
    //
    public class EventArgs_MessageReceived_iot_RouterChange : EventArgs
    {
      public bool result;
      /// <summary>
      /// The constructor leaves macAddr null; only an 'N' reply sets it.
      /// </summary>
      public MeshDevice dest;
      public string macAddr;
      public string ssid;
      public string pwd;
      public EventArgs_MessageReceived_iot_RouterChange()
      {
        result = false;
        dest = MeshDevice.UNDEFINED;
        ssid = "";
        pwd = "";
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_RouterChange>  MessageReceived_iot_RouterChange;
    //
    //
    public class EventArgs_MessageReceived_iot_GetTaskMemoryConsumption : EventArgs
    {
      public bool result;
      public string macAddr;
      public string memCons;
      public int hw_ver;
      public string dns_ip;
      public int dns_used;
      public int dns_resolved;
      public string dns_resolved_ip;
      public int dns_res_attempts;
      public int sup_disc_counter;
      public int cloud_disc_counter;
      //
      public EventArgs_MessageReceived_iot_GetTaskMemoryConsumption()
      {
        result = false;
        macAddr = "";
        memCons = "";
        // These defaults are replaced on every "TM" reply, since that branch sets all fields with
        // no field-count check.
        hw_ver = 0xFFFF;
        dns_ip = "";
        dns_used = 2; 
        dns_resolved = 2;
        dns_resolved_ip = "";
        dns_res_attempts = 0;
        sup_disc_counter = 0;
        cloud_disc_counter = 0;
      }
    };
    public event EventHandler<EventArgs_MessageReceived_iot_GetTaskMemoryConsumption>  MessageReceived_iot_GetTaskMemoryConsumption;
    //
    //
    public class EventArgs_MessageReceived_iot_GetThermostatsTable : EventArgs
    {
      public bool result;
      public int tot_th_num;
      public int th_num;
      /// <summary>
      /// Every per-thermostat array holds 10 entries; the parser clamps th_num to this length, so a
      /// message reporting more fills only the first 10.
      /// </summary>
      public string[] address = new string[10];
      public string[] temperature = new string[10];
      public string[] setp = new string[10];
      public int[] humidity = new int[10];
      public int[] data1 = new int[10];
      public int[] data2 = new int[10];
      public int[] data3 = new int[10];
      public int[] offset = new int[10];
      public int[] antifrost = new int[10];
      public string[] hours = new string[10];
      public string[] minutes = new string[10];
      public string[] day = new string[10];
      public string[] month = new string[10];
      public string[] year = new string[10];
      public int[] hum_ctrl = new int[10];
      public int[] hum_thL = new int[10];
      public int[] hum_thM = new int[10];
      public int[] hum_thH = new int[10];
      public int[] profile_start_temp = new int[10];
      public int[] hotelModeInfo = new int[10];
      public string[] hotelMidrangeSetpoint = new string[10];
      //
      public EventArgs_MessageReceived_iot_GetThermostatsTable()
      {
        result = false;
        tot_th_num = 0;
        th_num = 0;
        //
        for (int i=0; i<10; i++) {
          address[i] = "";
          temperature[i] = "";
          setp[i] = "";
          humidity[i] = 0;
          data1[i] = 0;
          data2[i] = 0;
          data3[i] = 0;
          offset[i] = 0;
          antifrost[i] = 0;
          hours[i] = "";
          minutes[i] = "";
          day[i] = "";
          month[i] = "";
          year[i] = "";
          hum_ctrl[i] = 0;
          hum_thL[i] = 0;
          hum_thM[i] = 0;
          hum_thH[i] = 0;
          profile_start_temp[i] = 0;
          hotelModeInfo[i] = 0;
          hotelMidrangeSetpoint[i] = "";
        }
      }
    };
    public event EventHandler<EventArgs_MessageReceived_iot_GetThermostatsTable>  MessageReceived_iot_GetThermostatsTable;
    //
    //
    public class EventArgs_MessageReceived_iot_CredentialsCheck : EventArgs
    {
      public bool result;
      public CredentialsCheckResults check_result;
      //
      public EventArgs_MessageReceived_iot_CredentialsCheck()
      {
        result = false;
        check_result = CredentialsCheckResults.OK;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_CredentialsCheck>  MessageReceived_iot_CredentialsCheck;
    //
    //
    public class EventArgs_MessageReceived_iot_GetLanParameters : EventArgs
    {
      public bool result;
      public bool fixedIP;
      public string ipAddress;
      public string netmask;
      public string gw;
      public string dns;
      //
      public EventArgs_MessageReceived_iot_GetLanParameters()
      {
        result = false;
        fixedIP = false;
        ipAddress = "";
        netmask = "";
        gw = "";
        dns = "";
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_GetLanParameters>  MessageReceived_iot_GetLanParameters;
    //
    //
    public class EventArgs_MessageReceived_iot_SetLanParameters : EventArgs
    {
      public bool result;
      public bool is_set;
      //
      public EventArgs_MessageReceived_iot_SetLanParameters()
      {
        result = false;
        // Starts true and becomes false only when an "SL" reply has exactly one value that is not
        // "OK".
        is_set = true;
      }
    }
    public event EventHandler<EventArgs_MessageReceived_iot_SetLanParameters>  MessageReceived_iot_SetLanParameters;
    /* -------------------------------------------------------------------------------------------------------------------------*/
    /* ---------------------------------MESSAGES RECEIVE PARSING ---------------------------------------*/
    private void ParseIotMessage(string buffer)
    {
      // The text begins with a two-letter reply code. For most codes the next GS field is a
      // one-letter subcode read as buffer[3], so buffer[2] is expected to be GS. splitted[0] is
      // always the code, and field counts include it. Text shorter than the characters tested here
      // throws IndexOutOfRangeException.
      string[] splitted;
      //
      /*****************************************************/
      if (buffer[0] == 'D' && buffer[1] == 'V') {    /* Verify presence of xxx */
        EventArgs_MessageReceived_iot_VerifyPresenceOf ev = new EventArgs_MessageReceived_iot_VerifyPresenceOf();
        //
        if (buffer[3] == 'A') {   /* CloudConnect */
          ev.dest = MeshDevice.ACCESS_POINT;
          splitted = buffer.Split((char)GS);
          //
          /* PARAMETERS:  { <N> ‘|’ <MAC address> } */
          if(splitted.Length == 4) {
            ev.n = Convert.ToInt32(splitted[2]);
            ev.macAddr = splitted[3];
            ev.result = true;
          }
          /* PARAMETERS:  { FAIL ‘|’ <N> ‘|’ <MAC address> */
          else if(splitted.Length == 5) {
            // A 'A' FAIL reply still fills n and macAddr but leaves result false.
            if(splitted[2] == "FAIL") {
              ev.n = Convert.ToInt32(splitted[3]);
              ev.macAddr = splitted[4];
            } 
          }
        }
        else if (buffer[3] == 'R') {
          splitted = buffer.Split((char)GS);
          ev.dest = MeshDevice.ROOT_NODE;
          /* PARAMETERS: { <N> ‘|’ <MAC address> ‘|’ <ConnectedIpAddr> }  */
          if(splitted.Length == 5) {
            ev.n = Convert.ToInt32(splitted[2]);
            ev.macAddr = splitted[3];
            ev.ipAddr = splitted[4];
            ev.result = true;
          }
        }
        else if (buffer[3] == 'N') {
          ev.dest = MeshDevice.NODE;
          splitted = buffer.Split((char)GS);
          if(splitted.Length == 5) {
            ev.n = Convert.ToInt32(splitted[2]);
            ev.result = true;
         }
        }
        // The event fires for every DV reply, also when the subcode is unknown or the count does
        // not match; handlers must check result and dest.
        if (MessageReceived_iot_VerifyPresenceOf != null) {
          MessageReceived_iot_VerifyPresenceOf(this, ev);
        }
      }
      /*****************************************************/
      else if(buffer[0] == 'S' && buffer[1] == 'D') {  /* Send device data */
        EventArgs_MessageReceived_iot_ConfirmDevice ev = new EventArgs_MessageReceived_iot_ConfirmDevice();
        //
        /* PARAMETERS: [ <SSID_AP>  ‘|’ <PWD_AP> ‘|’ <MESH_ID_AP> ‘|’ <Nome> ‘|’ <Addr> ‘|’ <UID>] */
        if (buffer[3] == 'A') {  
          ev.dest = MeshDevice.ACCESS_POINT;
          splitted = buffer.Split((char)GS);
          //
          if(splitted.Length == 8) {
            // Fields 2 to 7 are SSID, password, mesh id, name, address and UID, the same order
            // CreateMessage_IOT_ConfirmDevice sends for non-NODE destinations.
            ev.ssid = splitted[2];
            ev.pwd = splitted[3];
            ev.mesh_id = splitted[4];
            ev.name = splitted[5];
            ev.addr = splitted[6];
            ev.uid = splitted[7];
            ev.result = true;
          }
        }
        /* PARAMETERS: [ <SSID_Router>  ‘|’ <PWD_Router> ‘|’ <MESH_ID_Router> ‘|’ <Nome> ‘|’ <Addr> ‘|’ <UID>] */
        if (buffer[3] == 'R') {  
          ev.dest = MeshDevice.ROOT_NODE;
          splitted = buffer.Split((char)GS);
          //
          if(splitted.Length == 8) {
            ev.ssid = splitted[2];
            ev.pwd = splitted[3];
            ev.mesh_id = splitted[4];
            ev.name = splitted[5];
            ev.addr = splitted[6];
            ev.uid = splitted[7];
            ev.result = true;
          }
        }

        /* PARAMETERS: [ <MAC> | <SSID_ROUTER> | <Password_ROUTER> | <Mesh_Id_ROUTER> | Nome dell'impianto | Indirizzo IP | UID ]*/
        if (buffer[3] == 'N') {  
          ev.dest = MeshDevice.NODE;
          splitted = buffer.Split((char)GS);
          //
          if(splitted.Length == 9) {
            // NODE replies have one more field, the MAC, at index 2, which shifts the others up by
            // one compared with 'A' and 'R'.
            ev.macAddr = splitted[2];
            ev.ssid = splitted[3];
            ev.pwd = splitted[4];
            ev.mesh_id = splitted[5];
            ev.name = splitted[6];
            ev.addr = splitted[7];
            ev.uid = splitted[8];
            ev.result = true;
          }
        }
        //
        if (MessageReceived_iot_ConfirmDevice != null) {
          MessageReceived_iot_ConfirmDevice(this, ev);
        }
      }
      /*****************************************************/
      else if(buffer[0] == 'F' && buffer[1] == 'X') {   /* Fix a device as */
        EventArgs_MessageReceived_iot_FixDeviceAs ev = new EventArgs_MessageReceived_iot_FixDeviceAs();
        //
        splitted = buffer.Split((char)GS);
        // result depends only on the "OK" status; dest is set from the subcode separately, so a
        // failed reply still names its destination.
        if(splitted.Length == 3) {
          if(splitted[2] == "OK")
            ev.result = true;
        }
        if (buffer[3] == 'A') {
          ev.dest = MeshDevice.ACCESS_POINT;
        }
        else if (buffer[3] == 'R') {  
          ev.dest = MeshDevice.ROOT_NODE;
        }
        else if (buffer[3] == 'N') {  
          ev.dest = MeshDevice.NODE;
        }
        if (MessageReceived_iot_FixDeviceAs != null) {
          MessageReceived_iot_FixDeviceAs(this, ev);
        }
      }
      /*************************************/
      else if(buffer[0] == 'D' && buffer[1] == 'L') {   /* Request for List of device */
        EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer ev = new EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer();
        // Set before any checks, so every DL message reports true whatever its subcode.
        ev.result = true;
        //
        if (buffer[3] == 'S') {  
          ev.status = DeviceListStatus.STARTED;
        }
        else if (buffer[3] == 'I') {   
          ev.status = DeviceListStatus.RECEIVING;
          //
          splitted = buffer.Split((char)GS);
          //
          // PARAMETERS: [ <Index> ‘|’ <macAddr> ‘|’
          //                                <Tipo_Mesh> ‘|’
          //                                <Nome_Campo> ‘|’
          //                                <Tipo_Disp> ‘|’
          //                                <Indirizzo> ‘|’
          //                                <UID> ‘|’
          //                                <UABC> ‘|’
          //                                <Vivo> ‘|’
          //                                <fw_version> ]
          //
          ev.index = splitted[1]; /* numero progressivo device */
          // Fields from index 1 to 11 are read with no count check, so an 'I' entry with fewer
          // than 12 fields throws IndexOutOfRangeException.
          ev.macAddr = splitted[2]; /* <macAddr> */
          // Cast straight from the numeric field: "0" gives NODE, "1" ROOT_NODE, "3" ACCESS_POINT.
          ev.meshType = (MeshDevice)Convert.ToUInt32(splitted[3]);   /* tipo_mesh */
          // A trailing BEL on the name is removed. Last() throws on an empty name field.
          if(splitted[4].Last() == BEL)
            ev.name = splitted[4].Substring(0,splitted[4].Length-1);   /* nome */
          else
            ev.name = splitted[4];   /* nome */
          //
          ev.devType = splitted[5];   /* <tipo disp> */
          ev.address = splitted[6];   /* <indirizzo> */
          ev.uid = splitted[7];   /* uid */
          ev.uabc = splitted[8]; /* uabc */
          ev.alive = ((splitted[9] == "1") ? true:false);
          ev.fwVer = splitted[10];
          // A 13th field carries the room id in hex, e.g. "0A" becomes 10; with exactly 12 fields
          // roomId stays 0.
          ev.devStatus = splitted[11];
          //
          /* Parse Device Room Id */
          if(splitted.Length == 13) {
            /* it has room information */
            ev.roomId = (int)Convert.ToUInt32(splitted[12], 16);   /* roomId */
          }

        }
        else if (buffer[3] == 'E') {
          ev.status = DeviceListStatus.FINISHED;
        }
        if (MessageReceived_iot_GetDeviceListPartialAnswer != null) {
          MessageReceived_iot_GetDeviceListPartialAnswer(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'G' && buffer[1] == 'S') {  /* Get supervisor params */
        EventArgs_MessageReceived_iot_GetSupervisorParameters ev = new EventArgs_MessageReceived_iot_GetSupervisorParameters();
        //
        splitted = buffer.Split((char)GS);
        //
        if((splitted.Length == 5)) {
          // Five fields: code, enable flag, address, port, status. The flag counts as enabled only
          // when it parses to exactly 1.
          ev.result = true;
          int enable = Convert.ToInt16(splitted[1]);
          ev.enable = (enable == 1);
          ev.ipAddr = splitted[2];
          ev.port = splitted[3];
          ev.status = splitted[4];
        }
        if (MessageReceived_iot_GetSupervisorParameters != null) {
          MessageReceived_iot_GetSupervisorParameters(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'G' && buffer[1] == 'C') {  /* Get server params */
       EventArgs_MessageReceived_iot_GetCloudParameters ev = new EventArgs_MessageReceived_iot_GetCloudParameters();

        splitted = buffer.Split((char)GS);
        //
        if((splitted.Length == 6)) {
          ev.result = true;
          int enable = Convert.ToInt16(splitted[1]);
          ev.enable = (enable == 1);
          ev.ipAddr = splitted[2];
          // Plant code and password are decoded only when they start with BEL; address and status
          // are used as received.
          ev.plantCode = (IsStringEncoded(splitted[3]) ? DecodeString(splitted[3]) : splitted[3]);
          ev.pwd = (IsStringEncoded(splitted[4]) ? DecodeString(splitted[4]) : splitted[4]);
          ev.status = splitted[5];
          ev.ssl_enable = false;
        }
        else if((splitted.Length == 7)) {
          // The 7-field form adds the SSL flag as the last field; the 6-field form leaves
          // ssl_enable false.
          ev.result = true;
          int enable = Convert.ToInt16(splitted[1]);
          ev.enable = (enable == 1);
          ev.ipAddr = splitted[2];
          ev.plantCode = (IsStringEncoded(splitted[3]) ? DecodeString(splitted[3]) : splitted[3]);
          ev.pwd = (IsStringEncoded(splitted[4]) ? DecodeString(splitted[4]) : splitted[4]);
          ev.status = splitted[5];
          enable = Convert.ToInt16(splitted[6]);
          ev.ssl_enable = (enable == 1);
        }
        if (MessageReceived_iot_GetCloudParameters != null) {
          MessageReceived_iot_GetCloudParameters(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'G' && buffer[1] == 'P') {  /* Get password setted */
       EventArgs_MessageReceived_iot_GetSettingsPassword ev = new EventArgs_MessageReceived_iot_GetSettingsPassword();
        splitted = buffer.Split((char)GS);
        //
        if((splitted.Length == 2)) {
          ev.result = true;
          // Any field count other than 2 leaves password null, since that EventArgs type has no
          // constructor.
          ev.password = splitted[1];
        }
        if (MessageReceived_iot_GetSettingsPassword != null) {
          MessageReceived_iot_GetSettingsPassword(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'N' && buffer[1] == 'P') {   /* Network parameters request */
        EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters ev = new EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters();
        splitted = buffer.Split((char)GS);
        //
        if(splitted.Length == 4 ) {
          ev.result = true;
          // Each of the three values is decoded on its own, so a reply may mix encoded and plain
          // fields.
          ev.ssid = (IsStringEncoded(splitted[1]) ? DecodeString(splitted[1]) : splitted[1]);
          ev.password = (IsStringEncoded(splitted[2]) ? DecodeString(splitted[2]) : splitted[2]);
          ev.meshId = (IsStringEncoded(splitted[3]) ? DecodeString(splitted[3]) : splitted[3]);
        }
        if (MessageReceived_iot_GetNetworkConfigurationParameters != null) {
          MessageReceived_iot_GetNetworkConfigurationParameters(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'D' && buffer[1] == 'B') {    /* Request debug info */
        EventArgs_MessageReceived_iot_GetDebugInfo ev = new EventArgs_MessageReceived_iot_GetDebugInfo();
        splitted = buffer.Split((char)GS);
        // Four layouts are accepted. 21 fields end with execTask at index 20. 29 adds minHeap and
        // seven disconnection counters, moving execTask to 28. 33 adds parent MAC, power factor,
        // firmware version and chip temperature, moving execTask to 32. 34 adds commSecCore at 33.
        // Any other count leaves result false and all fields empty.
        if (splitted.Length == 21) {  
          ev.result = true;
          ev.macAddr = splitted[1];
          ev.devType = splitted[2];
          ev.address = splitted[3];
          ev.uid = splitted[4];
          ev.ota = splitted[5];
          ev.days = splitted[6];
          ev.hours = splitted[7];
          ev.min = splitted[8];
          ev.sec = splitted[9];
          ev.heap = splitted[10];
          ev.WSSrvConn = splitted[11];
          ev.TCPSrvConn = splitted[12];
          ev.supervStatus = splitted[13];
          ev.cloudStatus = splitted[14];
          ev.volt = splitted[15];
          ev.curr = splitted[16];
          ev.pwr = splitted[17];
          ev.rssi = splitted[18];
          ev.layer = splitted[19];
          ev.execTask = splitted[20];
        }
        else if (splitted.Length == 29) {  
          // The first 20 values match the 21-field layout; only what follows index 19 differs.
          ev.result = true;
          ev.macAddr = splitted[1];
          ev.devType = splitted[2];
          ev.address = splitted[3];
          ev.uid = splitted[4];
          ev.ota = splitted[5];
          ev.days = splitted[6];
          ev.hours = splitted[7];
          ev.min = splitted[8];
          ev.sec = splitted[9];
          ev.heap = splitted[10];
          ev.WSSrvConn = splitted[11];
          ev.TCPSrvConn = splitted[12];
          ev.supervStatus = splitted[13];
          ev.cloudStatus = splitted[14];
          ev.volt = splitted[15];
          ev.curr = splitted[16];
          ev.pwr = splitted[17];
          ev.rssi = splitted[18];
          ev.layer = splitted[19];
          ev.minHeap = splitted[20];
          ev.parentDisconnectionCounter = splitted[21];
          ev.supervClosedByPeerDisconnectionCounter = splitted[22];
          ev.supervKeepaliveDisconnectionCounter = splitted[23];
          ev.supervRecvErrorDisconnectionCounter = splitted[24];
          ev.cloudClosedByPeerDisconnectionCounter = splitted[25];
          ev.cloudKeepaliveDisconnectionCounter = splitted[26];
          ev.cloudRecvErrorDisconnectionCounter = splitted[27];
          ev.execTask = splitted[28];
        }
        else if (splitted.Length == 33) {  
          // Extends the 29-field layout by four fields between the counters and execTask.
          ev.result = true;
          ev.macAddr = splitted[1];
          ev.devType = splitted[2];
          ev.address = splitted[3];
          ev.uid = splitted[4];
          ev.ota = splitted[5];
          ev.days = splitted[6];
          ev.hours = splitted[7];
          ev.min = splitted[8];
          ev.sec = splitted[9];
          ev.heap = splitted[10];
          ev.WSSrvConn = splitted[11];
          ev.TCPSrvConn = splitted[12];
          ev.supervStatus = splitted[13];
          ev.cloudStatus = splitted[14];
          ev.volt = splitted[15];
          ev.curr = splitted[16];
          ev.pwr = splitted[17];
          ev.rssi = splitted[18];
          ev.layer = splitted[19];
          ev.minHeap = splitted[20];
          ev.parentDisconnectionCounter = splitted[21];
          ev.supervClosedByPeerDisconnectionCounter = splitted[22];
          ev.supervKeepaliveDisconnectionCounter = splitted[23];
          ev.supervRecvErrorDisconnectionCounter = splitted[24];
          ev.cloudClosedByPeerDisconnectionCounter = splitted[25];
          ev.cloudKeepaliveDisconnectionCounter = splitted[26];
          ev.cloudRecvErrorDisconnectionCounter = splitted[27];
          ev.parentMacAddr = splitted[28];
          ev.powerFactor = splitted[29];
          ev.fwVer = splitted[30];
          ev.chipTemp = splitted[31];
          ev.execTask = splitted[32];
        }
        else if (splitted.Length == 34) {  
          // Same as the 33-field layout plus commSecCore as the last field.
          ev.result = true;
          ev.macAddr = splitted[1];
          ev.devType = splitted[2];
          ev.address = splitted[3];
          ev.uid = splitted[4];
          ev.ota = splitted[5];
          ev.days = splitted[6];
          ev.hours = splitted[7];
          ev.min = splitted[8];
          ev.sec = splitted[9];
          ev.heap = splitted[10];
          ev.WSSrvConn = splitted[11];
          ev.TCPSrvConn = splitted[12];
          ev.supervStatus = splitted[13];
          ev.cloudStatus = splitted[14];
          ev.volt = splitted[15];
          ev.curr = splitted[16];
          ev.pwr = splitted[17];
          ev.rssi = splitted[18];
          ev.layer = splitted[19];
          ev.minHeap = splitted[20];
          ev.parentDisconnectionCounter = splitted[21];
          ev.supervClosedByPeerDisconnectionCounter = splitted[22];
          ev.supervKeepaliveDisconnectionCounter = splitted[23];
          ev.supervRecvErrorDisconnectionCounter = splitted[24];
          ev.cloudClosedByPeerDisconnectionCounter = splitted[25];
          ev.cloudKeepaliveDisconnectionCounter = splitted[26];
          ev.cloudRecvErrorDisconnectionCounter = splitted[27];
          ev.parentMacAddr = splitted[28];
          ev.powerFactor = splitted[29];
          ev.fwVer = splitted[30];
          ev.chipTemp = splitted[31];
          ev.execTask = splitted[32];
          ev.commSecCore = splitted[33];
        }
        if (MessageReceived_iot_GetDebugInfo != null) {
          MessageReceived_iot_GetDebugInfo(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'R' && buffer[1] == 'O' && buffer[3] == 'G') {  /* routine name list */
        EventArgs_MessageReceived_iot_GetAllRoutineNames ev = new EventArgs_MessageReceived_iot_GetAllRoutineNames();
        splitted = buffer.Split((char)GS);
        //
        if(splitted.Length == 18) {
          // 18 fields: code, subcode "G", then exactly 16 names, copied from index 2 upward.
          ev.result = true;
          /* <Nome_Rout[16]>  */
          for (int i = 0; i < NUM_ROUTINE; i++) {
            ev.name[i] = splitted[i + 2];
          }
        }
        if (MessageReceived_iot_GetAllRoutineNames != null) {
          MessageReceived_iot_GetAllRoutineNames(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'R' && buffer[1] == 'T' && buffer[3] == 'L') {/* rooms list */
        EventArgs_MessageReceived_iot_GetRoomsTable ev = new EventArgs_MessageReceived_iot_GetRoomsTable();
        splitted = buffer.Split((char)GS);
        //
        if(splitted.Length == 18) {
          // Same shape as the routine names: code, subcode "L", then 16 room names.
          ev.result = true;
          /* <Nome_Stanza[16]>  */
          for (int i=0; i<NUM_ROOMS; i++) {
            ev.name[i] = splitted[i+2];
          }
        }
        if (MessageReceived_iot_GetRoomsTable != null) {
          MessageReceived_iot_GetRoomsTable(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'N' && buffer[1] == 'M') {     /* nodes number */
        EventArgs_MessageReceived_iot_GetMeshNodesNumber ev = new EventArgs_MessageReceived_iot_GetMeshNodesNumber();
        splitted = buffer.Split((char)GS);
        //
        if(splitted.Length == 2) {
          ev.result = true;
          // Parsed as unsigned decimal, so a negative value throws instead of being stored.
          ev.nodesNumber = (int)Convert.ToUInt32(splitted[1]);
        }
        if (MessageReceived_iot_GetMeshNodesNumber != null) {
          MessageReceived_iot_GetMeshNodesNumber(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'G' && buffer[1] == 'N') {     /* Plant Name */
        EventArgs_MessageReceived_iot_GetPlantName ev = new EventArgs_MessageReceived_iot_GetPlantName();
        splitted = buffer.Split((char)GS);
        if(splitted.Length == 2) {
          ev.result = true;
          // The name is used as received, without the BEL decoding done for cloud and network
          // fields.
          ev.plantName = splitted[1];
        }
        if (MessageReceived_iot_GetPlantName != null) {
          MessageReceived_iot_GetPlantName(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'N' && buffer[1] == 'S') {    /* Notify Info */
        EventArgs_MessageReceived_iot_NotifyStatus ev = new EventArgs_MessageReceived_iot_NotifyStatus();
        splitted = buffer.Split((char)GS);
        // uid and fw are hex, e.g. "1A" gives 26; alive is true only for exactly "1". The 6-field
        // form adds onOffStatus, also in hex.
        if(splitted.Length == 5) {
          ev.result = true;
          ev.macAddr = splitted[1];
          ev.alive = ((splitted[2] == "1") ? true : false);
          ev.uid = Convert.ToInt32(splitted[3], 16);
          ev.fw = Convert.ToInt32(splitted[4], 16);
        }
        else if(splitted.Length == 6) {
          // With 5 fields onOffStatus stays 0, the same as a reported 0.
          ev.result = true;
          ev.macAddr = splitted[1];
          ev.alive = ((splitted[2] == "1") ? true : false);
          ev.uid = Convert.ToInt32(splitted[3], 16);
          ev.fw = Convert.ToInt32(splitted[4], 16);
          ev.onOffStatus = Convert.ToInt32(splitted[5], 16);
        }
        if (MessageReceived_iot_NotifyStatus != null) {
          MessageReceived_iot_NotifyStatus(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'N' && buffer[1] == 'A' && buffer[2] == 'C') { 
        // Matched on the three letters "NAC", so the subcode at buffer[3] comes right after them.
        // 'T' raises the temporary event with no data; any other letter raises the other event.
        if (buffer[3] == 'T') {
          EventArgs_MessageReceived_iot_NotifyConnTemporaryNotAvailable ev = new EventArgs_MessageReceived_iot_NotifyConnTemporaryNotAvailable();
          ev.result = true;
          if (MessageReceived_iot_NotifyConnTemporaryNotAvailable != null) {
            MessageReceived_iot_NotifyConnTemporaryNotAvailable(this, ev);
          }
        }
        else {
          EventArgs_MessageReceived_iot_NotifyConnNotAvailable ev = new EventArgs_MessageReceived_iot_NotifyConnNotAvailable();
          splitted = buffer.Split((char)GS);
          // Every field after the first is added as an address; a reply with no GS gives result
          // false and an empty list.
          if(splitted.Length > 1) {
            ev.result = true;
            ev.ip_addresses = new List<string>();
            for(int i=1; i<splitted.Length; i++) {
              ev.ip_addresses.Add(splitted[i]);
            }
          }
          if (MessageReceived_iot_NotifyConnNotAvailable != null) {
            MessageReceived_iot_NotifyConnNotAvailable(this, ev);
          }
        }
      }
      /*************************************************/
      else if(buffer[0] == 'W' && buffer[1] == 'I') {   /* Wifi Info */
        EventArgs_MessageReceived_iot_GetWifiInfo ev = new EventArgs_MessageReceived_iot_GetWifiInfo();
        splitted = buffer.Split((char)GS);
        // Six fields: code, address, netmask, gateway, channel, RSSI; the last two are signed
        // decimal.
        if(splitted.Length == 6) {
          ev.result = true;
          ev.ipAddr = splitted[1];
          ev.netmask = splitted[2];
          ev.gateway = splitted[3];
          ev.channel = Convert.ToInt32(splitted[4]);
          ev.rssi = Convert.ToInt32(splitted[5]);
        }
        if (MessageReceived_iot_GetWifiInfo != null) {
          MessageReceived_iot_GetWifiInfo(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'N' && buffer[1] == 'Q') {    /* Secure Network Conf Parameters */
        EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters ev = new EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters();
        splitted = buffer.Split((char)GS);
        // A lone "FAIL" leaves result false; any count other than 2 or 4 also leaves result false
        // with empty fields, and the event still fires.
        if(splitted.Length == 2) {
          if(splitted[1] == "FAIL")
            ev.result = false;
        }
        else if(splitted.Length == 4) {
          ev.result = true;
          ev.ssid = splitted[1];
          ev.password = splitted[2];
          ev.meshId = splitted[3];
        }
        if (MessageReceived_iot_GetNetworkConfigurationParameters != null) {
          MessageReceived_iot_GetNetworkConfigurationParameters(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'R' && buffer[1] == 'C') {   /* Router Change */
        EventArgs_MessageReceived_iot_RouterChange ev = new EventArgs_MessageReceived_iot_RouterChange();
        // Same layout as SD replies: 'A' and 'R' carry SSID and password (4 fields), 'N' adds a
        // MAC first (5 fields).
        if (buffer[3] == 'A') {  
         ev.dest = MeshDevice.ACCESS_POINT;
          splitted = buffer.Split((char)GS);
          //
          if(splitted.Length == 4) {
            ev.ssid = splitted[2];
            ev.pwd = splitted[3];
            ev.result = true;
          }
        }
        if (buffer[3] == 'R') {  
          ev.dest = MeshDevice.ROOT_NODE;
          splitted = buffer.Split((char)GS);
          /* PARAMETERS: [<SSID> | <PASSWORD>] */
          if(splitted.Length == 4) {
            ev.ssid = splitted[2];
            ev.pwd = splitted[3];
            ev.result = true;
          }
        }

        if (buffer[3] == 'N') {  
          ev.dest = MeshDevice.NODE;
          splitted = buffer.Split((char)GS);
          if(splitted.Length == 5) {
            ev.macAddr = splitted[2];
            ev.ssid = splitted[3];
            ev.pwd = splitted[4];
            ev.result = true;
          }
        }
        if (MessageReceived_iot_RouterChange != null) {
          MessageReceived_iot_RouterChange(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'T' && buffer[1] == 'M') {   /* Task Memory Consumption */
        EventArgs_MessageReceived_iot_GetTaskMemoryConsumption ev = new EventArgs_MessageReceived_iot_GetTaskMemoryConsumption();
        splitted = buffer.Split((char)GS);
        // result is set true before parsing; fields 3, 5, 6, 8, 9 and 10 are decimal integers, so
        // a non-number throws FormatException before the event fires.
        ev.result = true;
        ev.macAddr = splitted[1];
        ev.memCons = splitted[2];
        ev.hw_ver = Convert.ToInt32(splitted[3]);
        ev.dns_ip = splitted[4];
        ev.dns_used = Convert.ToInt32(splitted[5]); 
        ev.dns_resolved = Convert.ToInt32(splitted[6]); 
        ev.dns_resolved_ip = splitted[7];
        ev.dns_res_attempts = Convert.ToInt32(splitted[8]); 
        ev.sup_disc_counter = Convert.ToInt32(splitted[9]);
        ev.cloud_disc_counter = Convert.ToInt32(splitted[10]);
        
        if (MessageReceived_iot_GetTaskMemoryConsumption != null) {
          MessageReceived_iot_GetTaskMemoryConsumption(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'T' && buffer[1] == 'T') {   /* Thermostats Table */
        EventArgs_MessageReceived_iot_GetThermostatsTable ev = new EventArgs_MessageReceived_iot_GetThermostatsTable();
        splitted = buffer.Split((char)GS);
        // Field 1 is the total thermostat count and field 2 the number in this message; the rest
        // are per-thermostat blocks of equal size.
        if(splitted.Length >= 3) {
          ev.result = true;
          ev.tot_th_num = Convert.ToInt32(splitted[1]);
          int reported_th_num = Convert.ToInt32(splitted[2]);
          // Limited to 0..10 so indexing the 10-entry arrays stays in range, while the stride
          // below still divides by the reported count.
          ev.th_num = Math.Max(0, Math.Min(reported_th_num, ev.address.Length));
          // Stride is the number of fields per thermostat. Example: 2 reported and 45 fields give
          // (45-3)/2 = 21, so thermostat 0 starts at index 3 and thermostat 1 at 24. A count of 0
          // or less gives stride 0 and th_num 0, so the loop does not run.
          int offsetted = (reported_th_num > 0 ? (splitted.Length - 3) / reported_th_num : 0);
          for(int i=0; i<ev.th_num; i++) {
            // Stops before a block whose year field at offset 16 would be past the end, and lowers
            // th_num to the number of whole blocks read.
            if(16 + (offsetted*i) >= splitted.Length) {
              ev.th_num = i;
              break;
            }
            ev.address[i] = splitted[3 + (offsetted*i)];
            ev.temperature[i] = splitted[4 + (offsetted*i)];
            ev.setp[i] = splitted[5 + (offsetted*i)];
            ev.humidity[i] = Convert.ToInt32(splitted[6 + (offsetted*i)]);
            ev.data1[i] = Convert.ToInt32(splitted[7 + (offsetted*i)], 16);
            ev.data2[i] = Convert.ToInt32(splitted[8 + (offsetted*i)], 16);
            ev.data3[i] = Convert.ToInt32(splitted[9 + (offsetted*i)], 16);
            ev.offset[i] = Convert.ToInt32(splitted[10 + (offsetted*i)], 16);
            ev.antifrost[i] = Convert.ToInt32(splitted[11 + (offsetted*i)], 16);
            ev.hours[i] = splitted[12 + (offsetted*i)];
            ev.minutes[i] = splitted[13 + (offsetted*i)];
            ev.day[i] = splitted[14 + (offsetted*i)];
            ev.month[i] = splitted[15 + (offsetted*i)];
            ev.year[i] = splitted[16 + (offsetted*i)];
            // The optional trailing fields are read only when the stride is long enough and the
            // last index needed exists: humidity control and thresholds from stride 18, profile
            // start from 19, hotel fields from 20. With stride 21 and 45 fields all of them are
            // present for both thermostats.
            if(offsetted >= 18 && 20 + (offsetted*i) < splitted.Length) {
              ev.hum_ctrl[i] = Convert.ToInt32(splitted[17 + (offsetted*i)], 16);
              ev.hum_thL[i] = Convert.ToInt32(splitted[18 + (offsetted*i)], 16);
              ev.hum_thM[i] = Convert.ToInt32(splitted[19 + (offsetted*i)], 16);
              ev.hum_thH[i] = Convert.ToInt32(splitted[20 + (offsetted*i)], 16);
            }
            if(offsetted >= 19 && 21 + (offsetted*i) < splitted.Length) {
              ev.profile_start_temp[i] = Convert.ToInt32(splitted[21 + (offsetted*i)], 16);
            }
            if(offsetted >= 20 && 23 + (offsetted*i) < splitted.Length) {
              ev.hotelModeInfo[i] = Convert.ToInt32(splitted[22 + (offsetted*i)], 16);
              ev.hotelMidrangeSetpoint[i] = splitted[23 + (offsetted*i)];
            }
          }
        }
        if (MessageReceived_iot_GetThermostatsTable != null) {
          MessageReceived_iot_GetThermostatsTable(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'C' && buffer[1] == 'C') {   /* Credentials Check */
        EventArgs_MessageReceived_iot_CredentialsCheck ev = new EventArgs_MessageReceived_iot_CredentialsCheck();
        splitted = buffer.Split((char)GS);
        ev.result = true;
        // No count check: a reply with only the code throws on splitted[1], and result is already
        // true before parsing.
        ev.check_result = (CredentialsCheckResults) Convert.ToInt32(splitted[1]);
        if (MessageReceived_iot_CredentialsCheck != null) {
          MessageReceived_iot_CredentialsCheck(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'G' && buffer[1] == 'L') {   
        EventArgs_MessageReceived_iot_GetLanParameters ev = new EventArgs_MessageReceived_iot_GetLanParameters();
        splitted = buffer.Split((char)GS);
        if(splitted.Length == 6) {
          ev.result = true;
          // Any positive integer counts as fixed IP; a non-numeric first value throws
          // FormatException.
          ev.fixedIP = Convert.ToInt32(splitted[1]) > 0;
          ev.ipAddress = splitted[2];
          ev.netmask = splitted[3];
          ev.gw = splitted[4];
          ev.dns = splitted[5];
        }
        if (MessageReceived_iot_GetLanParameters != null) {
          MessageReceived_iot_GetLanParameters(this, ev);
        }
      }
      /*************************************************/
      else if(buffer[0] == 'S' && buffer[1] == 'L') {   
        EventArgs_MessageReceived_iot_SetLanParameters ev = new EventArgs_MessageReceived_iot_SetLanParameters();
        splitted = buffer.Split((char)GS);
        if(splitted.Length == 2) {
          ev.result = true;
          // With exactly one value, is_set is true only for "OK"; other counts keep the
          // constructor's true and leave result false.
          ev.is_set = ((splitted[1] == "OK") ? true:false);
        }
        if (MessageReceived_iot_SetLanParameters != null) {
          MessageReceived_iot_SetLanParameters(this, ev);
        }
      }
    }
    /*************************************************/
    private void ParseAbmMessage(string buffer)
    {
    }
    /*************************************************/
    private void ParseOtaMessage(string buffer)
    {
    }
    //
    //
  }
}
