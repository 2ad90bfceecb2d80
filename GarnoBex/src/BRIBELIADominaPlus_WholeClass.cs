/*
 * Builds and reads framed ASCII messages. An outgoing command is wrapped as STX, the command text
 * with GS-separated parameters, ETX, a two-character hex checksum and EOT. Each
 * CreateMessage_IOT_* method formats a parameter string, BuildCommand_IOT prefixes "IOT" and a GS,
 * and CreateMessage lays the bytes into the shared output buffer and appends the checksum from
 * CalculateCRC. On receipt, DecapsulateMessage checks a frame's checksum on its own, since
 * ParseDplusCommand does not call it. ParseDplusCommand locates the payload and its lowercase
 * three-letter tag, and ParseIotMessage splits the payload on GS and raises the matching
 * MessageReceived_iot_* event with a filled EventArgs object. Separate helpers pull a MAC, a plant
 * name and a plant kind out of '|'-separated UDP replies.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace GarnoBex
{




    /// <summary>
    /// One 1500-byte output buffer per instance is overwritten by both frame builders on every
    /// call, so an instance builds one frame at a time. Each builder returns a fresh array from
    /// Encoding.GetBytes, so frames already handed out are not changed by later calls.
    /// </summary>
    public class BRIBELIADominaPlus
    {
        /// <summary>
        /// The numeric values matter on the wire: the DL reply parser casts the device-type field
        /// straight to this enum, so a field of "3" becomes ACCESS_POINT. Only NODE, ROOT_NODE and
        /// ACCESS_POINT have a letter in GetMeshDeviceString.
        /// </summary>
        public enum MeshDevice : int
        {
            NODE = 0,
            ROOT_NODE = 1,
            TEMP_ROOT_NODE = 2,
            ACCESS_POINT = 3,
            TEMP_ACCESS_POINT = 4,
            TEMP_RC = 5,
            /// <summary>
            /// This is the starting value of the dest and meshType fields in the reply EventArgs
            /// until a reply names a device type.
            /// </summary>
            UNDEFINED = 0xFF,
        };


        /// <summary>
        /// Maps a device type to the one-letter field used by the DV, SD, FX and RC commands.
        /// TEMP_ROOT_NODE, TEMP_ACCESS_POINT, TEMP_RC and UNDEFINED fall to the default and give an
        /// empty string. The command still carries the GS before that field, so for example DV
        /// becomes "DV" followed by GS and nothing else.
        /// </summary>
        private string GetMeshDeviceString(MeshDevice dest)
        {
            switch (dest)
            {
                case MeshDevice.ACCESS_POINT:
                    return "A";
                case MeshDevice.ROOT_NODE:
                    return "R";
                case MeshDevice.NODE:
                    return "N";
                default:
                    return "";
            }
        }



        /// <summary>
        /// This is the size of the shared output buffer. Both frame builders compute the full frame
        /// length first and throw ArgumentException when it exceeds this size, before any byte is
        /// written.
        /// </summary>
        public const int DPLUS_BUFF_SIZE = 1500;

        /// <summary>
        /// STX opens a frame. ETX closes the part covered by the checksum, and EOT ends the
        /// transmission. GS separates fields, RS precedes the optional trailing records in
        /// CreateMessage, and BEL is removed from the end of device names in DL replies.
        /// </summary>
        public const byte STX = 0x02;
        public const byte ETX = 0x03;
        public const byte EOT = 0x04;
        public const byte BEL = 0x07;
        public const byte GS = 0x1d;
        public const byte RS = 0x1e;


        /// <summary>
        /// The RO G reply parser expects exactly NUM_ROUTINE names after the leading command and
        /// subcommand fields, and sizes its name array to match.
        /// </summary>
        public const int NUM_ROUTINE = 16;
        public const int ROUTINE_NAME_LEN = 20;

        /// <summary>
        /// The RT L reply parser uses NUM_ROOMS the same way, expecting NUM_ROOMS + 2 fields in
        /// total.
        /// </summary>
        public const int NUM_ROOMS = 16;
        public const int ROOM_NAME_LEN = 20;



        /// <summary>
        /// Latin-1 maps every char from 0 to 255 to exactly one byte and back. Frame lengths are
        /// therefore byte counts, and the string round trip at the end of each builder reproduces
        /// the frame bytes unchanged.
        /// </summary>
        string encoding = "ISO-8859-1";
        /// <summary>
        /// Scratch space reused by EncapsulateMessage and CreateMessage. Only the first j bytes
        /// written by the current call form the frame; bytes left beyond that from a longer earlier
        /// frame are ignored, because both the checksum and the copy stop at j.
        /// </summary>
        byte[] output = new byte[DPLUS_BUFF_SIZE];






        /// <summary>
        /// Turns a nibble into an uppercase hex digit. Values 0 to 9 add 0x30 to give '0' to '9',
        /// and values 10 to 15 add 0x37 to give 'A' to 'F'; for example, 11 + 0x37 = 0x42, which is
        /// 'B'.
        /// </summary>
        private byte Bin2Ascii(byte value)
        {
            return (byte)(value + ((value > 9) ? 0x37 : 0x30));
        }


        /// <summary>
        /// Reverses Bin2Ascii for '0' to '9' and 'A' to 'F'. Bytes above '9' subtract 0x37, so 'F'
        /// (0x46) gives 15, and digits subtract 0x30, so '7' gives 7.
        /// </summary>
        private byte Ascii2Bin(byte asc)
        {
            return (byte)(asc - ((asc > 0x39) ? 0x37 : 0x30));
        }









        /// <summary>
        /// The checksum XORs the first len bytes and subtracts the result from 0xFF, which for an
        /// 8-bit value equals inverting every bit. For example, STX 0x02, 'A' 0x41 and ETX 0x03 XOR
        /// to 0x40, and 0xFF - 0x40 = 0xBF, sent as the characters 'B' and 'F'. A len of 0 gives
        /// 0xFF.
        /// </summary>
        private byte CalculateCRC(byte[] data, int len)
        {
            int i = 0;
            int byte_scan = 0;

            byte_scan = 0x00;
            for(i=0;i<len;i++)
            {
                // An XOR of values from 0 to 255 stays within 0 to 255, so the subtraction from
                // 0xFF below cannot go negative or overflow the byte cast.
                byte_scan = (byte_scan ^ (int)(data[i] & 0xFF));
            }
            byte_scan = 0xFF - byte_scan;

            return (byte)(byte_scan);
        }




        /// <summary>
        /// Builds a frame from a caller-supplied command string rather than the IOT prefix: STX,
        /// the command bytes, then GS and the payload only when the payload is non-empty, then ETX,
        /// two checksum characters and EOT. For example, command "AB" with an empty payload gives 1
        /// + 2 + 0 + 4 = 7 bytes. Null strings make GetBytes throw ArgumentNullException.
        /// </summary>
        public byte[] EncapsulateMessage(string BRIBELIABusAsciiCmd, string payload)
        {

            int j = 0;
            int i = 0;
            int crc = 0;


            byte[] ByteCommand = new byte[4];
            ByteCommand = Encoding.GetEncoding(encoding).GetBytes(BRIBELIABusAsciiCmd);
            byte[] Bytepayload = Encoding.GetEncoding(encoding).GetBytes(payload);

            // The length adds 1 for STX, the command bytes, GS plus the payload only when there is
            // a payload, and 4 for ETX, two checksum characters and EOT. A 10-byte command with a
            // 20-byte payload needs 1 + 10 + 21 + 4 = 36 bytes.
            int frameLen = 1 + ByteCommand.Length + ((Bytepayload.Length != 0) ? Bytepayload.Length + 1 : 0) + 4;
            if (frameLen > DPLUS_BUFF_SIZE)
            {
                throw new ArgumentException("Message exceeds DPLUS_BUFF_SIZE");
            }


            
            //init trame
            output[j++] = STX;
            for (i = 0; i < ByteCommand.Length; i++)
            {
                output[j++] = ByteCommand[i];
            }



            //payload
            if (Bytepayload.Length != 0)
            {
                output[j++] = GS;
                for (i = 0; i < Bytepayload.Length; i++)
                {
                    output[j++] = Bytepayload[i];
                }
            }

            //End of message
            output[j++] = ETX;

            // Generate CRC
            crc = CalculateCRC(output, j);
            // At this point j already counts the ETX, so the checksum covers STX through ETX
            // inclusive. The high nibble is written first and the low nibble second, each as one
            // hex character, which is the order DecapsulateMessage reads them back.
            output[j++] = Bin2Ascii((byte)((crc & 0xF0) >> 4));
            output[j++] = Bin2Ascii((byte)((crc & 0x0F)));

            // End of transmission
            output[j++] = EOT;

            // Build appropriate string
            string tmp = Encoding.GetEncoding(encoding).GetString(output, 0, j);
            // Decoding and re-encoding with Latin-1 yields a new array exactly j bytes long with
            // the same bytes. The caller gets a trimmed copy that later writes to the shared
            // buffer do not touch.
            byte[] pkt_buf = Encoding.GetEncoding(encoding).GetBytes(tmp);

            return pkt_buf;
        }





        /// <summary>
        /// Only validates a frame; it does not extract the payload. It returns true when the buffer
        /// is at least five bytes (STX, ETX, two checksum characters, EOT), starts with STX, ends
        /// with EOT and carries a matching checksum. Otherwise it prints a console message and
        /// returns false. A null buffer throws on the Length read.
        /// </summary>
        public bool DecapsulateMessage(byte[] buffer)
        {
            bool crc_ok = false;
            byte high_crc = 0;
            byte low_crc = 0;
            byte incapsed_crc = 0;
            byte calculated_crc = 0;


            int messageLen = buffer.Length;
            // Five bytes is the smallest frame, with an empty body: STX, ETX, the high and low
            // checksum characters, and EOT.
            if(messageLen >= 5 && buffer[0] == STX && buffer[messageLen-1] == EOT)
            {
                // The byte at messageLen - 3 is the high nibble, shifted into the top four bits,
                // and the byte at messageLen - 2 is the low nibble. For example, a frame ending
                // 'B', 'F', EOT gives 0xB0 + 0x0F = 0xBF.
                high_crc = Ascii2Bin(buffer[messageLen - 2]);
                low_crc = (byte)(Ascii2Bin(buffer[messageLen - 3]) << 4);
                incapsed_crc = (byte)((low_crc + high_crc) & 0xFF);


                // The checksum is recomputed over everything before the two checksum characters,
                // that is STX through the byte before them. This is the same range both builders
                // checksum, so a frame from either builder passes unchanged.
                calculated_crc = CalculateCRC(buffer, messageLen-3);
                if (incapsed_crc == calculated_crc)
                {
                    crc_ok = true;
                }
                else
                {
                    System.Console.WriteLine("Errore di CRC");
                }
            }
            else
            {
                System.Console.WriteLine("Errore nella formattazione del pacchetto DominaPlus");
            }
            return crc_ok;
        }







        /// <summary>
        /// Frame builder behind every IOT command: STX, the command-and-parameters record, then RS
        /// and the trailing records only when lastRecords is non-empty, then ETX, two hex checksum
        /// characters and EOT. BuildCommand_IOT passes an empty lastRecords, so IOT frames carry no
        /// RS. An empty commParRecord still yields a complete frame: STX, ETX, checksum and EOT.
        /// </summary>
        private byte[] CreateMessage(string commParRecord, string lastRecords)
        {
            int j = 0;
            int i = 0;
            int crc = 0;
            byte[] BytecommParRecord = Encoding.GetEncoding(encoding).GetBytes(commParRecord);
            byte[] BytelastRecords = Encoding.GetEncoding(encoding).GetBytes(lastRecords);

            // Same length rule as EncapsulateMessage, except that the separator counted in the +1
            // is RS rather than GS.
            int frameLen = 1 + BytecommParRecord.Length + ((BytelastRecords.Length != 0) ? BytelastRecords.Length + 1 : 0) + 4;
            if (frameLen > DPLUS_BUFF_SIZE)
            {
                throw new ArgumentException("Message exceeds DPLUS_BUFF_SIZE");
            }



            output[j++] = STX;



            //BytecommParRecord
            if (BytecommParRecord.Length != 0)
            {
                for (i = 0; i < BytecommParRecord.Length; i++)
                {
                    output[j++] = BytecommParRecord[i];
                }
            }


            //lastRecords

            if (BytelastRecords.Length != 0)
            {
                // RS, unlike GS inside the record, marks where the trailing records begin, so a
                // receiver can tell the two parts apart.
                output[j++] = RS;
                for (i = 0; i < BytelastRecords.Length; i++)
                {
                    output[j++] = BytelastRecords[i];
                }
            }



            //End of message
            output[j++] = ETX;

            // Generate CRC
            crc = CalculateCRC(output, j);
            // Same checksum layout as EncapsulateMessage, so DecapsulateMessage accepts frames
            // from either builder.
            output[j++] = Bin2Ascii((byte)((crc & 0xF0) >> 4));
            output[j++] = Bin2Ascii((byte)((crc & 0x0F)));

            // End of transmission
            output[j++] = EOT;

            // Build appropriate string
            string tmp = Encoding.GetEncoding(encoding).GetString(output, 0, j);
            byte[] pkt_buf = Encoding.GetEncoding(encoding).GetBytes(tmp);

            return pkt_buf;

        }




        /// <summary>
        /// Prefixes the parameters with "IOT" and a GS, so a GetDeviceList request becomes STX,
        /// 'I', 'O', 'T', GS, 'D', 'L', ETX, checksum, EOT. Fields are joined with GS without
        /// escaping, so parameter values must not contain a GS byte (0x1D), or the receiver sees
        /// extra fields. Replies are matched on the lowercase tag "iot" in ParseDplusCommand.
        /// </summary>
        private byte[] BuildCommand_IOT(string parameters)
        {
            string commParRecord;
            string lastRecords = "";
            byte[] pkt_output;

            commParRecord = "IOT" + (char)GS;

            commParRecord += parameters;

            pkt_output = CreateMessage(commParRecord, lastRecords);

            return pkt_output;
        }




        //'DV' - VerifyPresenceOf
        public byte[] CreateMessage_IOT_VerifyPresenceOf(MeshDevice dest)
        {
            string parameters;

            // For example, ROOT_NODE gives "DV", GS, "R". The DV branch of ParseIotMessage decodes
            // the reply and raises MessageReceived_iot_VerifyPresenceOf.
            parameters = "DV" + (char)GS + GetMeshDeviceString(dest);

            return BuildCommand_IOT(parameters);
        }


        //'DL' - GetDeviceList
        public byte[] CreateMessage_IOT_GetDeviceList()
        {
            string parameters;

            parameters = "DL";

            return BuildCommand_IOT(parameters);
        }



        //'SD' - ConfirmDevice
        public byte[] CreateMessage_IOT_ConfirmDevice(MeshDevice dest, string mac, string ssid, string pwd, string meshId, string name, string address, string uid)
        {
            string parameters;

            // Only NODE sends the MAC right after the device letter. For the other types the mac
            // argument is not used, and the fields start at the SSID. This matches the SD reply
            // parser, which expects 9 fields for 'N' and 8 for 'A' and 'R'.
            if (dest == MeshDevice.NODE)
            {
                parameters = "SD" + (char)GS + GetMeshDeviceString(dest) + (char)GS + mac + (char)GS + ssid + (char)GS + pwd + (char)GS + meshId + (char)GS + name + (char)GS + address + (char)GS + uid;
            }
            else
            {
                parameters = "SD" + (char)GS + GetMeshDeviceString(dest) + (char)GS + ssid + (char)GS + pwd + (char)GS + meshId + (char)GS + name + (char)GS + address + (char)GS + uid;
            }

            return BuildCommand_IOT(parameters);

        }




        //'FX' - FixDeviceAs

        public byte[] CreateMessage_IOT_FixDeviceAs(MeshDevice dest)
        {
            string parameters;


            // The FX reply sets result only when its third field is "OK". The device letter in the
            // reply selects the dest reported to the handler.
            parameters = "FX" + (char)GS + GetMeshDeviceString(dest);


            return BuildCommand_IOT(parameters);
        }


        //'GP' - GetSettingsPassword
        public byte[] CreateMessage_IOT_GetSettingsPassword()
        {
            string parameters;


            parameters = "GP";


            return BuildCommand_IOT(parameters);
        }


        //'SP' - SetSettingsPassword
        public byte[] CreateMessage_IOT_SetSettingsPassword(string password)
        {
            string parameters;


            // The password goes out as plain text in one GS field; a GS inside it would split it
            // into two fields.
            parameters = "SP" + (char)GS + password;


            return BuildCommand_IOT(parameters);
        }



        //'GC' - GetCloudParameters
        public byte[] CreateMessage_IOT_GetCloudParameters()
        {
            string parameters;


            parameters = "GC";


            return BuildCommand_IOT(parameters);
        }


        //'SC' - SetCloudParameters
        public byte[] CreateMessage_IOT_SetCloudParameters(bool enable, string ipAddr, string plantCode, string password, bool ssl_enable)
        {
            string parameters;


            // Booleans go out as "1" or "0". For example, enable true and ssl_enable false give
            // "SC", GS, "1", GS, ip, GS, code, GS, pwd, GS, "0". The GC reply parser reads the SSL
            // flag back as an optional seventh field.
            parameters = "SC" + (char)GS + (enable ? "1" : "0") + (char)GS + ipAddr + (char)GS + plantCode + (char)GS + password + (char)GS + (ssl_enable ? "1" : "0");
            

            return BuildCommand_IOT(parameters);
        }



        //'GS' - GetSupervisorParameters
        public byte[] CreateMessage_IOT_GetSupervisorParameters()
        {
            string parameters;


            parameters = "GS";


            return BuildCommand_IOT(parameters);
        }



        //'SS' - SetSupervisorParameters
        public byte[] CreateMessage_IOT_SetSupervisorParameters(bool enable, string ipAddr, string port)
        {
            string parameters;

            // The port is sent as the text the caller passes, with no numeric check.
            parameters = "SS" + (char)GS + (enable ? "1" : "0") + (char)GS + ipAddr + (char)GS + port;

            return BuildCommand_IOT(parameters);
        }




        //'DR' - DeviceReset
        public byte[] CreateMessage_IOT_DeviceReset(string macAddr)
        {
            string parameters;


            // The MAC is sent as given; the format is not checked.
            parameters = "DR" + (char)GS + macAddr;


            return BuildCommand_IOT(parameters);
        }



        //'NP' - NetworkConfigurationParameters
        public byte[] CreateMessage_IOT_GetNetworkConfigurationParameters()
        {
            string parameters;


            parameters = "NP";


            return BuildCommand_IOT(parameters);
        }


        //'DB' - GetDebugInfo
        public byte[] CreateMessage_IOT_GetDebugInfo(string macAddr)
        {
            string parameters;

            parameters = "DB" + (char)GS + macAddr;


            return BuildCommand_IOT(parameters);
        }


        //'ID' - IdentifyDevice
        public byte[] CreateMessage_IOT_IdentifyDevice(string macAddr)
        {
            string parameters;

            parameters = "ID" + (char)GS + macAddr;


            return BuildCommand_IOT(parameters);
        }



        //'DN' - ChangeDeviceName
        public byte[] CreateMessage_IOT_ChangeDeviceName(string macAddr, string name)
        {
            string parameters;

            parameters = "DN" + (char)GS + macAddr + (char)GS + name;

            return BuildCommand_IOT(parameters);
        }




        //'RO G' - GetAllRoutineNames
        public byte[] CreateMessage_IOT_GetAllRoutineNames()
        {
            string parameters;


            // The second field is a one-letter subcommand: G reads all routine names, S sets one
            // and C clears one.
            parameters = "RO" + (char)GS + "G";


            return BuildCommand_IOT(parameters);
        }



        //'RO S' - SetRoutineName
        public byte[] CreateMessage_IOT_SetRoutineName(int num, string name)
        {
            string parameters;

            // For example, num 3 and name "Wake" give "RO", GS, "S", GS, "3", GS, "Wake". num is
            // written as its decimal text and is not compared with NUM_ROUTINE here.
            parameters = "RO" + (char)GS + "S" + (char)GS + num.ToString() + (char)GS + name;



            return BuildCommand_IOT(parameters);
        }




        //'RO C' - ClearRoutine
        public byte[] CreateMessage_IOT_ClearRoutineName(int num)
        {
            string parameters;


            // Clearing sends only the routine number, with no name field after it.
            parameters = "RO" + (char)GS + "C" + (char)GS + num.ToString();


            return BuildCommand_IOT(parameters);
        }




        //'RT L' - RoomsTable
        public byte[] CreateMessage_IOT_GetRoomsTable()
        {
            string parameters;

            // Room commands share the RT prefix: L lists, C creates, M renames, D deletes, and A
            // links a MAC to a room id.
            parameters = "RT" + (char)GS + "L";
     

            return BuildCommand_IOT(parameters);
        }




        //'RT C' - SetRoomsTable 
        public byte[] CreateMessage_IOT_CreateNewRoom(string name)
        {
            string parameters;


            // Creating a room sends only the name; the id is not supplied by this side.
            parameters = "RT" + (char)GS + "C" + (char)GS + name;



            return BuildCommand_IOT(parameters);
        }



        //'RT M' - ModifyRoomsTable
        public byte[] CreateMessage_IOT_ModifyRoomName(int id, string name)
        {
            string parameters;


            // For M and D the room id comes right after the subcommand, in decimal.
            parameters = "RT" + (char)GS + "M" + (char)GS + id.ToString() + (char)GS + name;


            return BuildCommand_IOT(parameters);
        }



        //'RT D' - DeleteRoomName
        public byte[] CreateMessage_IOT_DeleteRoom(int id)
        {
            string parameters;


            parameters = "RT" + (char)GS + "D" + (char)GS + id.ToString();


            return BuildCommand_IOT(parameters);
        }




        //'RT A' - AssociateRoom
        public byte[] CreateMessage_IOT_AssociateRoom(string macAddr, int id)
        {
            string parameters;


            // Here the MAC comes before the room id, the reverse of the order used by M.
            parameters = "RT" + (char)GS + "A" + (char)GS + macAddr + (char)GS + id.ToString();




            return BuildCommand_IOT(parameters);
        }



        //'GN' - GetPlantName
        public byte[] CreateMessage_IOT_GetPlantName()
        {
            string parameters;


            parameters = "GN";


            return BuildCommand_IOT(parameters);
        }





        //'SN' - SetPlantName
        public byte[] CreateMessage_IOT_SetPlantName(string name)
        {
            string parameters;

            parameters = "SN" + (char)GS + name;


            return BuildCommand_IOT(parameters);
        }




        //'NM' - MeshNodesNumber
        public byte[] CreateMessage_IOT_GetMeshNodesNumber()
        {
            string parameters;


            parameters = "NM";


            return BuildCommand_IOT(parameters);
        }


        //'GM P' - GetMeasurementsPower
        public byte[] CreateMessage_IOT_GetMeasurementsPower()
        {
            string parameters;


            // P is the only measurement subcommand built in this class.
            parameters = "GM" + (char)GS + "P";


            return BuildCommand_IOT(parameters);
        }





        //'WI' - GetWifiInfo
        public byte[] CreateMessage_IOT_GetWifiInfo()
        {
            string parameters;


            parameters = "WI";


            return BuildCommand_IOT(parameters);
        }





        //'NQ' - GetSecureNetworkConfiguration
        public byte[] CreateMessage_IOT_GetSecureNetworkConfigurationParameters(String pin)
        {
            string parameters;


            // The NQ reply is parsed by its own branch but raises the same event as NP. A reply
            // consisting of just FAIL leaves result false.
            parameters = "NQ" + (char)GS + pin;


            return BuildCommand_IOT(parameters);
        }




        //'RC' - RouterChange
        public byte[] CreateMessage_IOT_SetRouterChangeParameters(MeshDevice dest, string mac, string ssid, string pwd)
        {
            string parameters;

            // As with SD, only NODE sends the MAC. The RC reply parser expects 5 fields for 'N'
            // and 4 for 'A' and 'R'.
            if (dest == MeshDevice.NODE)
            {
                parameters = "RC" + (char)GS + GetMeshDeviceString(dest) + (char)GS + mac + (char)GS + ssid + (char)GS + pwd;
            }
            else
            {
                parameters = "RC" + (char)GS + GetMeshDeviceString(dest) + (char)GS + ssid + (char)GS + pwd;
            }

            return BuildCommand_IOT(parameters);
        }





        //'TM' - GetTaskMemoryConsumption
        public byte[] CreateMessage_IOT_GetTaskMemoryConsumption(string macAddr)
        {
            string parameters;


            parameters = "TM" + (char)GS + macAddr;


            return BuildCommand_IOT(parameters);
        }


        //'TT' - GetThermostatsTable
        public byte[] CreateMessage_IOT_GetThermostatsTable()
        {
            string parameters;

            // The trailing GS ends the parameters with an empty field, so the frame body is "IOT",
            // GS, "TT", GS.
            parameters = "TT" + (char)GS;

            return BuildCommand_IOT(parameters);

        }


        //'CC' - CredentialsCheck
        public byte[] CreateMessage_IOT_CredentialsCheck(string ssid, string password)
        {
            string parameters;

            // The CC reply returns a numeric code that ParseIotMessage casts to
            // CredentialsCheckResults.
            parameters = "CC" + (char)GS + ssid + (char)GS + password;

            return BuildCommand_IOT(parameters);

        }



        //GL
        public byte[] CreateMessage_IOT_GetLanParameters()
        {
            string parameters;

            parameters = "GL";

            return BuildCommand_IOT(parameters);
        }


        //SL
        public byte[] CreateMessage_IOT_SetLanParameters(int fixedID, string ipAddr, string netmask, string gw, string dns)
        {
            string parameters;

            // fixedID goes out as decimal text. The GL reply parser treats any value above 0 in
            // that position as a fixed IP.
            parameters = "SL" + (char)GS + fixedID.ToString() + (char)GS + ipAddr + (char)GS + netmask + (char)GS + gw + (char)GS + dns;

            return BuildCommand_IOT(parameters);
        }












        /// <summary>
        /// Strips the framing from a received frame and routes its payload by the three-letter
        /// lowercase tag in bytes 1 to 3. It does not check STX, EOT or the checksum;
        /// DecapsulateMessage does that separately. The payload runs from offset r up to, but not
        /// including, the last four bytes (ETX, two checksum characters, EOT). Null or short frames
        /// are ignored, and so are unknown tags.
        /// </summary>
        public void ParseDplusCommand(byte[] buffer)
        {
            byte[] type_messaggio = new byte[5];
            int r = 0;

            // The 7-byte minimum keeps the reads of buffer[4] and buffer[6] below in range.
            if (buffer == null || buffer.Length < 7)
            {
                return;
            }

            type_messaggio[0] = buffer[1];
            type_messaggio[1] = buffer[2];
            type_messaggio[2] = buffer[3];

            // Byte 4 is normally the GS that follows the tag. When it is not, the tag is treated
            // as four characters, and the payload starts at byte 5.
            if (buffer[4] != GS)
            {
                type_messaggio[3] = buffer[4];
                type_messaggio[4] = 0;
                r = 5;
            }
            else
            {
                type_messaggio[3] = 0;

                // When byte 4 and byte 6 are both GS, the single character at byte 5 is a
                // one-character field that is skipped, so the payload starts at 7. Otherwise the
                // payload starts right after the GS, at 5. For example, STX, 'i', 'o', 't', GS,
                // 'D', 'L', GS has 'L' at byte 6, so r is 5 and the payload begins with "DL".
                if (buffer[6] == GS)
                {
                    r = 7;
                }
                else
                {
                    r = 5;
                }
            }





            // This guarantees that the payload length buffer.Length - r - 4 is not negative. A
            // frame of exactly r + 4 bytes gives an empty payload, which ParseIotMessage ignores
            // because it is shorter than 2.
            if (buffer.Length < r + 4)
            {
                return;
            }

            // Bytes are compared with char literals by numeric value, so the tag match is
            // case-sensitive, and "IOT" in capitals is not routed here.
            if (type_messaggio[0] == 'i' && type_messaggio[1] == 'o' && type_messaggio[2] == 't')
            {
                ParseIotMessage(Encoding.GetEncoding(encoding).GetString(buffer, r, buffer.Length - r - 4));
            }
            else if (type_messaggio[0] == 'a' && type_messaggio[1] == 'b' && type_messaggio[2] == 'm')
            {
                ParseAbmMessage(Encoding.GetEncoding(encoding).GetString(buffer, r, buffer.Length - r - 4));
            }
            else if (type_messaggio[0] == 'o' && type_messaggio[1] == 't' && type_messaggio[2] == 'a')
            {
                ParseOtaMessage(Encoding.GetEncoding(encoding).GetString(buffer, r, buffer.Length - r - 4));
            }

        }












        #region UDP Listening functions

        //fornisce il mac dalla risposta UDP di accesspoint e root-node
        public string UDPListener_getMacAddressFromUdpReply(string udpReply)
        {

            // Expects exactly three '|'-separated fields and returns the middle one. Any other
            // count, including a reply with no '|', gives an empty string. For example,
            // "x|AA:BB|Home-A" returns "AA:BB".
            string[] arrayFields = udpReply.Split('|');

            if (arrayFields.Length == 3)
            {
                return arrayFields[1];
            }
            else
            {
                return "";
            }
        }


        //fornisce il plantname dalla risposta UDP di accesspoint e root-node
        public string UDPListener_getPlantNameFromUdpReply(string udpReply)
        {

            // Same three-field rule as the MAC helper, but it takes the third field.
            string[] arrayFields = udpReply.Split('|');

            if (arrayFields.Length == 3)
            {
                String name = arrayFields[2];
                // A dash followed by one final character marks the device kind and is removed, so
                // "Home-A" gives "Home". A name of two characters or fewer, or one without a dash
                // in second-to-last place, is returned as it is.
                if (name.Length > 2 && name[name.Length - 2] == '-')
                {                 
                    return name.Substring(0, name.Length - 2);
                }
                else
                {
                    return name;
                }                


            }
            else
            {
                return "";
            }
        }




        /// <summary>
        /// The plant kind decoded from the suffix of the name field in a UDP reply.
        /// </summary>
        public enum IotPlant : int
        {
            ACCESS_POINT = 0,
            ROUTER = 1,
            UNDEFINED = 0XFF,
        };


        //fornisce il proprio mesh device dalla risposta UDP di accesspoint e root-node
        public IotPlant UDPListener_getMeshDeviceFromUdpReply(string udpReply)
        {
            // ROUTER is the starting value, so a three-field reply whose name has no dash suffix
            // counts as ROUTER. Only a wrong field count gives UNDEFINED.
            IotPlant plant = IotPlant.ROUTER;

            string[] arrayFields = udpReply.Split('|');

            if (arrayFields.Length == 3)
            {
                String name = arrayFields[2];
                // Only the letter 'A' after the dash selects ACCESS_POINT; "Home-R" and any other
                // letter give ROUTER.
                if (name.Length > 2 && name[name.Length - 2] == '-')
                {
                    if (name[name.Length - 1] == 'A')
                    {
                        plant = IotPlant.ACCESS_POINT;
                    }
                    else
                    {
                        plant = IotPlant.ROUTER;
                    }
                }


            }
            else
            {
                // Any field count other than three, including a reply with no '|' at all, reports
                // UNDEFINED.
                plant = IotPlant.UNDEFINED;
            }

            return plant;
        }



		#endregion


        










        /// <summary>
        /// The stage of a DL reply: STARTED for 'S', RECEIVING for each 'I' device record, and
        /// FINISHED for 'E'. IDLE remains when the letter after "DL" is anything else.
        /// </summary>
        public enum DeviceListStatus : int
        {
            IDLE = 0,
            STARTED = 1,
            RECEIVING = 2,
            FINISHED = 3,
        };




        /// <summary>
        /// The numeric code in the CC reply is cast straight to this enum, so the values must match
        /// the wire. A number outside 0 to 3 gives an unnamed value rather than an error.
        /// </summary>
        public enum CredentialsCheckResults : int
        {
            OK = 0,
            SSID_NOT_FOUND = 1,
            WRONG_PASSWORD = 2,
            TIMEOUT_ERROR = 3,
        };





        /// <summary>
        /// result is true only for a well-formed positive reply. For an access-point reply with
        /// FAIL, n and macAddr are filled in, but result stays false.
        /// </summary>
        public class EventArgs_MessageReceived_iot_VerifyPresenceOf : EventArgs
        {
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
        };




        /// <summary>
        /// The fields mirror the SD request. The constructor does not set macAddr, so it is null
        /// except in NODE replies, which carry a MAC.
        /// </summary>
        public class EventArgs_MessageReceived_iot_ConfirmDevice : EventArgs
        {
            public bool result;
            public MeshDevice dest;
            public string macAddr;
            public string ssid;
            public string pwd;
            public string mesh_id;
            public string name;
            public string addr;
            public string uid;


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
        };





        /// <summary>
        /// result turns true only for an exactly three-field reply whose last field is "OK".
        /// </summary>
        public class EventArgs_MessageReceived_iot_FixDeviceAs : EventArgs
        {
            public bool result;
            public MeshDevice dest;

            public EventArgs_MessageReceived_iot_FixDeviceAs()
            {
                result = false;
                dest = MeshDevice.UNDEFINED;
            }
        };




        /// <summary>
        /// One instance is raised per DL reply. Only RECEIVING events carry device fields, and a
        /// RECEIVING reply with fewer than 12 fields has result false.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer : EventArgs
        {


            public bool result;
            public DeviceListStatus status;

            public string index;
            public string macAddr;
            public MeshDevice meshType;
            public string name;
            public string devType;
            public string address;
            public string uid;
            public string uabc;
            public bool alive;
            public string fwVer;
            public string devStatus;

            //v3.7.0
            public int roomId;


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


                // roomId stays 0 unless the device record has exactly 13 fields, the last holding
                // the room id in hex.
                roomId = 0;
            }
        };


        /// <summary>
        /// enable is true only when the reply's numeric flag equals 1. The address, port and status
        /// are kept as received text.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetSupervisorParameters : EventArgs
        {

            public bool result;
            public bool enable;
            public string ipAddr;
            public string port;
            public string status;

            public EventArgs_MessageReceived_iot_GetSupervisorParameters()
            {
                result = false;
                enable = false;
                ipAddr = "";
                port = "";
                status = "";
            }
        };




        /// <summary>
        /// ssl_enable is false for the six-field reply and is read from the seventh field when one
        /// is present.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetCloudParameters : EventArgs
        {

            public bool result;
            public bool enable;
            public string ipAddr;
            public string plantCode;
            public string pwd;
            public string status;

            //Ssl Enable
            public bool ssl_enable;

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
        };




        /// <summary>
        /// There is no constructor, so password stays null until a two-field GP reply sets it.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetSettingsPassword : EventArgs
        {

            public bool result;
            public string password;
        };


        /// <summary>
        /// NP and NQ replies share this type, so a handler of
        /// MessageReceived_iot_GetNetworkConfigurationParameters receives both.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters : EventArgs
        {

            public bool result;
            public string ssid;
            public string password;
            public string meshId;


            public EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters()
            {
                result = false;
                ssid = "";
                password = "";
                meshId = "";
            }
        };


        /// <summary>
        /// The fields filled depend on the reply length. A 21-field reply fills macAddr through
        /// layer plus execTask. A 29-field reply adds minHeap and the disconnection counters. A
        /// 33-field reply also adds parentMacAddr, powerFactor, fwVer and chipTemp. Fields that a
        /// layout lacks stay empty, and every value is kept as text.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetDebugInfo : EventArgs
        {

            public bool result;
            public string macAddr;
            public string devType;
            public string address;
            public string uid;
            public string ota;
            public string days;
            public string hours;
            public string min;
            public string sec;
            public string heap;

            public string WSSrvConn;
            public string TCPSrvConn;
            public string supervStatus;
            public string cloudStatus;


            public string volt;
            public string curr;
            public string pwr;
            public string rssi;
            public string layer;

            public string minHeap;
            public string parentDisconnectionCounter;

            public string supervClosedByPeerDisconnectionCounter;
            public string supervKeepaliveDisconnectionCounter;
            public string supervRecvErrorDisconnectionCounter;
            public string cloudClosedByPeerDisconnectionCounter;
            public string cloudKeepaliveDisconnectionCounter;
            public string cloudRecvErrorDisconnectionCounter;


            public string parentMacAddr;
            public string powerFactor;
            public string fwVer;
            public string chipTemp;

            public string execTask;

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
            }
        };


        /// <summary>
        /// name holds NUM_ROUTINE entries, all empty strings until a reply with exactly NUM_ROUTINE
        /// + 2 fields fills them.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetAllRoutineNames : EventArgs
        {
            public bool result;
            public string[] name = new string[NUM_ROUTINE];

            public EventArgs_MessageReceived_iot_GetAllRoutineNames()
            {
                result = false;

                for (int i = 0; i < NUM_ROUTINE; i++)
                {
                    name[i] = "";
                }
            }
        };


        /// <summary>
        /// name holds NUM_ROOMS entries, all empty until a reply with exactly NUM_ROOMS + 2 fields
        /// fills them in order.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetRoomsTable : EventArgs
        {
            public bool result;
            public string[] name = new string[NUM_ROOMS];

            public EventArgs_MessageReceived_iot_GetRoomsTable()
            {
                result = false;

                for (int i = 0; i < NUM_ROOMS; i++)
                {
                    name[i] = "";
                }
            }
        };


        /// <summary>
        /// nodesNumber stays 0 unless the NM reply has exactly two fields.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetMeshNodesNumber : EventArgs
        {
            public bool result;
            public int nodesNumber;

            public EventArgs_MessageReceived_iot_GetMeshNodesNumber()
            {
                result = false;
                nodesNumber = 0;
            }
        };



        /// <summary>
        /// plantName is the second field of a two-field GN reply, kept as text.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetPlantName : EventArgs
        {
            public bool result;
            public string plantName;

            public EventArgs_MessageReceived_iot_GetPlantName()
            {
                result = false;
                plantName = "";
            }
        };

        
        
        
        /// <summary>
        /// uid and fw are parsed from hex text. onOffStatus is set only by the six-field form of
        /// the reply.
        /// </summary>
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
        };




        /// <summary>
        /// Every field after the NAC code in the reply becomes one entry here, in the order it
        /// arrived.
        /// </summary>
        public class EventArgs_MessageReceived_iot_NotifyConnNotAvailable : EventArgs
        {

            public bool result;
            public List<String> ip_addresses;
            
            public EventArgs_MessageReceived_iot_NotifyConnNotAvailable()
            {
                result = false;
                ip_addresses = new List<String>();
            }
        };




        /// <summary>
        /// channel and rssi are parsed as decimal integers, and the address fields are kept as
        /// text.
        /// </summary>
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
        };






        /// <summary>
        /// macAddr is not set by the constructor and is filled only by a five-field NODE reply.
        /// </summary>
        public class EventArgs_MessageReceived_iot_RouterChange : EventArgs
        {
            public bool result;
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
        };




        /// <summary>
        /// All numeric fields are parsed as decimal. The starting values, such as 2 for dns_used
        /// and dns_resolved and 0xFFFF for hw_ver, remain when a reply has fewer than 11 fields.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetTaskMemoryConsumption : EventArgs
        {
            public bool result;
            public string macAddr;
            public string memCons;
            public int hw_ver;
            public string dns_ip;
            public int dns_used; //0-no,1-yes,2-notAvailable - yes if dns is in use, no if dns is not in use, if dns is being tested returns none.
            public int dns_resolved; //0-no,1-yes,2-notAvailable - has the cloud server been resolved with the DNS, yes|not|none
            public string dns_resolved_ip;
            public int dns_res_attempts; //0 means no attempts done to solve, nonzero number is the number of current attempts done to solve the cloud ip.
            public int sup_disc_counter;
            public int cloud_disc_counter;


            public EventArgs_MessageReceived_iot_GetTaskMemoryConsumption()
            {
                result = false;
                macAddr = "";
                memCons = "";
                hw_ver = 0xffff; //if 50 or 51 is a W1, else a S1
                dns_ip = "";
                dns_used = 2;
                dns_resolved = 2;
                dns_resolved_ip = "";
                dns_res_attempts = 0;
                sup_disc_counter = 0;
                cloud_disc_counter = 0;
            }
        };




        /// <summary>
        /// Holds up to 10 thermostats, each taken from 14 consecutive reply fields. tot_th_num and
        /// th_num are copied from the reply, but all 10 slots are filled whatever th_num says.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetThermostatsTable : EventArgs
        {
            public bool result;

            public int tot_th_num;
            public int th_num;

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

            
            public EventArgs_MessageReceived_iot_GetThermostatsTable()
            {
                result = false;

                tot_th_num = 0;
                th_num = 0;

                for (int i = 0; i < 10; i++)
                {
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
                }
            }
        };


        /// <summary>
        /// check_result starts at OK, so when result is false it does not reflect a real check.
        /// </summary>
        public class EventArgs_MessageReceived_iot_CredentialsCheck : EventArgs
        {

            public bool result;
            public CredentialsCheckResults check_result;


            public EventArgs_MessageReceived_iot_CredentialsCheck()
            {
                result = false;
                check_result = CredentialsCheckResults.OK;
            }
        };



        /// <summary>
        /// fixedIP is true for any positive number in the second field of the reply, and false for
        /// 0 or a negative number.
        /// </summary>
        public class EventArgs_MessageReceived_iot_GetLanParameters : EventArgs
        {

            public bool result;
            public bool fixedIP;
            public string ipAddress;
            public string netmask;
            public string gw;
            public string dns;

            public EventArgs_MessageReceived_iot_GetLanParameters()
            {
                result = false;
                fixedIP = false;
                ipAddress = "";
                netmask = "";
                gw = "";
                dns = "";
            }
        };




        /// <summary>
        /// is_set starts true and turns false only for a two-field reply whose second field is not
        /// "OK". A reply with another field count leaves result false while is_set stays true.
        /// </summary>
        public class EventArgs_MessageReceived_iot_SetLanParameters : EventArgs
        {

            public bool result;
            public bool is_set;

            public EventArgs_MessageReceived_iot_SetLanParameters()
            {
                result = false;
                is_set = true;
            }
        };





        /// <summary>
        /// Each event is raised synchronously inside ParseIotMessage, on the thread that called
        /// ParseDplusCommand, once the matching branch has filled its EventArgs. With no
        /// subscriber, the reply is parsed and then dropped.
        /// </summary>
        public event EventHandler<EventArgs_MessageReceived_iot_VerifyPresenceOf> MessageReceived_iot_VerifyPresenceOf;
        public event EventHandler<EventArgs_MessageReceived_iot_ConfirmDevice> MessageReceived_iot_ConfirmDevice;
        public event EventHandler<EventArgs_MessageReceived_iot_FixDeviceAs> MessageReceived_iot_FixDeviceAs;
        public event EventHandler<EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer> MessageReceived_iot_GetDeviceListPartialAnswer;
        public event EventHandler<EventArgs_MessageReceived_iot_GetSupervisorParameters> MessageReceived_iot_GetSupervisorParameters;
        public event EventHandler<EventArgs_MessageReceived_iot_GetCloudParameters> MessageReceived_iot_GetCloudParameters;
        public event EventHandler<EventArgs_MessageReceived_iot_GetSettingsPassword> MessageReceived_iot_GetSettingsPassword;
        public event EventHandler<EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters> MessageReceived_iot_GetNetworkConfigurationParameters;
        public event EventHandler<EventArgs_MessageReceived_iot_GetDebugInfo> MessageReceived_iot_GetDebugInfo;
        public event EventHandler<EventArgs_MessageReceived_iot_GetAllRoutineNames> MessageReceived_iot_GetAllRoutineNames;
        public event EventHandler<EventArgs_MessageReceived_iot_GetRoomsTable> MessageReceived_iot_GetRoomsTable;
        public event EventHandler<EventArgs_MessageReceived_iot_GetMeshNodesNumber> MessageReceived_iot_GetMeshNodesNumber;
        public event EventHandler<EventArgs_MessageReceived_iot_GetPlantName> MessageReceived_iot_GetPlantName;
        public event EventHandler<EventArgs_MessageReceived_iot_NotifyStatus> MessageReceived_iot_NotifyStatus;
        public event EventHandler<EventArgs_MessageReceived_iot_NotifyConnNotAvailable> MessageReceived_iot_NotifyConnNotAvailable;
        public event EventHandler<EventArgs_MessageReceived_iot_GetWifiInfo> MessageReceived_iot_GetWifiInfo;
        public event EventHandler<EventArgs_MessageReceived_iot_RouterChange> MessageReceived_iot_RouterChange;
        public event EventHandler<EventArgs_MessageReceived_iot_GetTaskMemoryConsumption> MessageReceived_iot_GetTaskMemoryConsumption;
        public event EventHandler<EventArgs_MessageReceived_iot_GetThermostatsTable> MessageReceived_iot_GetThermostatsTable;
        public event EventHandler<EventArgs_MessageReceived_iot_CredentialsCheck> MessageReceived_iot_CredentialsCheck;
        public event EventHandler<EventArgs_MessageReceived_iot_GetLanParameters> MessageReceived_iot_GetLanParameters;
        public event EventHandler<EventArgs_MessageReceived_iot_SetLanParameters> MessageReceived_iot_SetLanParameters;











        /// <summary>
        /// Compares the payload's first two characters with each reply code in turn. The codes are
        /// all different, so at most one branch fires. Each branch splits on GS, sets result only
        /// when the field count fits a known layout, and raises its event even when result is
        /// false. Convert calls throw FormatException or OverflowException on bad numeric text,
        /// which ends the parse with no event.
        /// </summary>
        private void ParseIotMessage(string buffer)
        {
            // Later branches index buffer[0] and buffer[1] without their own checks, so this guard
            // keeps them in range. Branches that read buffer[3] also test Length > 3.
            if (buffer.Length < 2)
            {
                return;
            }


            if (buffer.Length > 3 && buffer[0] == 'D' && buffer[1] == 'V')
            {
                //'DV' - VerifyPresenceOf

                EventArgs_MessageReceived_iot_VerifyPresenceOf e = new EventArgs_MessageReceived_iot_VerifyPresenceOf();

                // buffer[3] is the first character after the GS that follows the two-letter code,
                // that is, the device letter.
                if (buffer[3] == 'A')
                {
                    e.dest = MeshDevice.ACCESS_POINT;

                    // For example, "DV", GS, "A", GS, "2", GS, "AA:BB" splits into four fields,
                    // giving n = 2 and the MAC. A five-field reply with "FAIL" third takes n and
                    // the MAC from the next two fields but leaves result false.
                    string[] arrayFields = buffer.Split((char)GS);

                    if (arrayFields.Length == 4)
                    {
                        e.n = Convert.ToInt32(arrayFields[2]);
                        e.macAddr = arrayFields[3];
                        e.result = true;
                    }
                    else if (arrayFields.Length == 5)
                    {
                        if (arrayFields[2] == "FAIL")
                        {
                            e.n = Convert.ToInt32(arrayFields[3]);
                            e.macAddr = arrayFields[4];
                        }
                    }
                }
                else if (buffer[3] == 'R')
                {
                    string[] arrayFields = buffer.Split((char)GS);
                    e.dest = MeshDevice.ROOT_NODE;

                    // The root-node reply adds the IP: "DV", GS, "R", GS, n, GS, mac, GS, ip, five
                    // fields in total.
                    if (arrayFields.Length == 5)
                    {
                        e.n = Convert.ToInt32(arrayFields[2]);
                        e.macAddr = arrayFields[3];
                        e.ipAddr = arrayFields[4];
                        e.result = true;
                    }
                }
                else if (buffer[3] == 'N')
                {
                    e.dest = MeshDevice.NODE;
                    string[] arrayFields = buffer.Split((char)GS);

                    // The node reply also has five fields, but only n is kept.
                    if (arrayFields.Length == 5)
                    {
                        e.n = Convert.ToInt32(arrayFields[2]);
                        e.result = true;
                    }
                }

                if (MessageReceived_iot_VerifyPresenceOf != null)
                {
                    MessageReceived_iot_VerifyPresenceOf(this, e);
                }
            }



            if (buffer.Length > 3 && buffer[0] == 'S' && buffer[1] == 'D')
            {
                //'SD' - ConfirmDevice


                EventArgs_MessageReceived_iot_ConfirmDevice e = new EventArgs_MessageReceived_iot_ConfirmDevice();

                if (buffer[3] == 'A')
                {
                    e.dest = MeshDevice.ACCESS_POINT;

                    string[] arrayFields = buffer.Split((char)GS);

                    // Access-point and root-node replies carry no MAC, so they have 8 fields, from
                    // SSID to uid at positions 2 to 7.
                    if (arrayFields.Length == 8)
                    {
                        e.ssid = arrayFields[2];
                        e.pwd = arrayFields[3];
                        e.mesh_id = arrayFields[4];
                        e.name = arrayFields[5];
                        e.addr = arrayFields[6];
                        e.uid = arrayFields[7];
                        e.result = true;
                    }
                }

                if (buffer[3] == 'R')
                {
                    e.dest = MeshDevice.ROOT_NODE;

                    string[] arrayFields = buffer.Split((char)GS);

                    if (arrayFields.Length == 8)
                    {
                        e.ssid = arrayFields[2];
                        e.pwd = arrayFields[3];
                        e.mesh_id = arrayFields[4];
                        e.name = arrayFields[5];
                        e.addr = arrayFields[6];
                        e.uid = arrayFields[7];
                        e.result = true;
                    }
                }

                if (buffer[3] == 'N')
                {
                    e.dest = MeshDevice.NODE;

                    string[] arrayFields = buffer.Split((char)GS);

                    // The node reply inserts the MAC at position 2, shifting the rest by one to 9
                    // fields.
                    if (arrayFields.Length == 9)
                    {
                        e.macAddr = arrayFields[2];
                        e.ssid = arrayFields[3];
                        e.pwd = arrayFields[4];
                        e.mesh_id = arrayFields[5];
                        e.name = arrayFields[6];
                        e.addr = arrayFields[7];
                        e.uid = arrayFields[8];
                        e.result = true;
                    }
                }

                if (MessageReceived_iot_ConfirmDevice != null)
                {
                    MessageReceived_iot_ConfirmDevice(this, e);
                }



            }


            if (buffer.Length > 3 && buffer[0] == 'F' && buffer[1] == 'X')
            {
                //'FX' - FixDeviceAs

                EventArgs_MessageReceived_iot_FixDeviceAs e = new EventArgs_MessageReceived_iot_FixDeviceAs();


                string[] arrayFields = buffer.Split((char)GS);

                // The result depends only on an exactly three-field reply ending in "OK". dest is
                // taken from buffer[3] either way.
                if (arrayFields.Length == 3 && arrayFields[2] == "OK")
                {
                    e.result = true;
                }

                if (buffer[3] == 'A')
                {
                    e.dest = MeshDevice.ACCESS_POINT;
                }
                else if (buffer[3] == 'R')
                {
                    e.dest = MeshDevice.ROOT_NODE;
                }
                else if (buffer[3] == 'N')
                {
                    e.dest = MeshDevice.NODE;
                }



                if (MessageReceived_iot_FixDeviceAs != null)
                {
                    MessageReceived_iot_FixDeviceAs(this, e);
                }
            }



            if (buffer.Length > 3 && buffer[0] == 'D' && buffer[1] == 'L')
            {
                //'DL' - GetDeviceList
                EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer e = new EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer();

                // A DL reply starts with result true; only a short device record clears it.
                e.result = true;

                string[] arrayFields;

                if (buffer[3] == 'S')
                {
                    e.status = DeviceListStatus.STARTED;

                }
                else if (buffer[3] == 'I')
                {
                    e.status = DeviceListStatus.RECEIVING;
                    arrayFields = buffer.Split((char)GS);

                    // Twelve fields up to devStatus are required. A thirteenth field, when
                    // present, holds the room id.
                    if (arrayFields.Length >= 12)
                    {
                        // index keeps the whole second field, including the leading 'I' tested
                        // above.
                        e.index = arrayFields[1];
                        e.macAddr = arrayFields[2];

                        // The numeric type maps straight onto MeshDevice values, so "1" becomes
                        // ROOT_NODE. ToUInt32 throws on negative or non-numeric text.
                        e.meshType = (MeshDevice)Convert.ToUInt32(arrayFields[3]);

                        //strip a trailing BEL character from the name field
                        e.name = (arrayFields[4].LastOrDefault() == BEL) ? arrayFields[4].Substring(0, arrayFields[4].Length - (1)) : arrayFields[4];

                        e.devType = arrayFields[5];
                        e.address = arrayFields[6];
                        e.uid = arrayFields[7];
                        e.uabc = arrayFields[8];
                        // alive is true only for the exact text "1"; any other value, including
                        // "01", gives false.
                        e.alive = ((arrayFields[9] == "1") ? true : false);
                        e.fwVer = arrayFields[10];
                        e.devStatus = arrayFields[11];

                        if(arrayFields.Length == 13)
                        {
                            // The room id is hex, so "0A" gives 10. Records of 14 or more fields
                            // skip this, because the test is for exactly 13.
                            e.roomId = (int)Convert.ToUInt32(arrayFields[12], 16);        
                        }
                    }
                    else
                    {
                        e.result = false;
                    }
                 
                }
                else if (buffer[3] == 'E')
                {
                    e.status = DeviceListStatus.FINISHED;
                }


                if (MessageReceived_iot_GetDeviceListPartialAnswer != null)
                {
                    MessageReceived_iot_GetDeviceListPartialAnswer(this, e);
                }
            }




            // "GS" here is the letters G and S, not the separator byte. The reply is code, enable,
            // ip, port and status, five fields.
            if (buffer[0] == 'G' && buffer[1] == 'S')
            {
                //'GS' - GetSupervisorParameters

                EventArgs_MessageReceived_iot_GetSupervisorParameters e = new EventArgs_MessageReceived_iot_GetSupervisorParameters();

                string[] arrayFields = buffer.Split((char)GS);


                if (arrayFields.Length == 5)
                {
                    e.result = true;

                    int aux;

                    // ToInt16 parses the enable flag, and only the value 1 counts as enabled.
                    aux = Convert.ToInt16(arrayFields[1]);
                    e.enable = (aux == 1) ? true : false;

                    e.ipAddr = arrayFields[2];
                    e.port = arrayFields[3];
                    e.status = arrayFields[4];
                }


                if (MessageReceived_iot_GetSupervisorParameters != null)
                {
                    MessageReceived_iot_GetSupervisorParameters(this, e);
                }
            }



            /////////////////


            if (buffer[0] == 'G' && buffer[1] == 'C')
            {
                //	'GC' - GetCloudParameters

                EventArgs_MessageReceived_iot_GetCloudParameters e = new EventArgs_MessageReceived_iot_GetCloudParameters();

                string[] arrayFields = buffer.Split((char)GS);


                // The six-field reply carries no SSL flag, so ssl_enable is set false explicitly.
                if (arrayFields.Length == 6)
                {
                    e.result = true;

                    int aux;

                    aux = Convert.ToInt16(arrayFields[1]);
                    e.enable = (aux == 1) ? true : false;

                    e.ipAddr = arrayFields[2];
                    e.plantCode = arrayFields[3];
                    e.pwd = arrayFields[4];
                    e.status = arrayFields[5];

                    e.ssl_enable = false;
                }
                else if(arrayFields.Length == 7)
                {
                    e.result = true;

                    int aux;

                    aux = Convert.ToInt16(arrayFields[1]);
                    e.enable = (aux == 1) ? true : false;

                    e.ipAddr = arrayFields[2];
                    e.plantCode = arrayFields[3];
                    e.pwd = arrayFields[4];
                    e.status = arrayFields[5];

                    aux = Convert.ToInt16(arrayFields[6]);
                    e.ssl_enable = (aux == 1) ? true : false;
                }


                if (MessageReceived_iot_GetCloudParameters != null)
                {
                    MessageReceived_iot_GetCloudParameters(this, e);
                }


            }




            if (buffer[0] == 'G' && buffer[1] == 'P')
            {
                //'GP' - GetSettingsPassword

                EventArgs_MessageReceived_iot_GetSettingsPassword e = new EventArgs_MessageReceived_iot_GetSettingsPassword();

                string[] arrayFields = buffer.Split((char)GS);


                // A reply with exactly one field after the code carries the password; any other
                // count leaves it null.
                if (arrayFields.Length == 2)
                {
                    e.result = true;
                    e.password = arrayFields[1];
                }


                if (MessageReceived_iot_GetSettingsPassword != null)
                {
                    MessageReceived_iot_GetSettingsPassword(this, e);
                }
            }







            if (buffer[0] == 'N' && buffer[1] == 'P')
            {
                //'NP' - NetworkConfigurationParameters

                EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters e = new EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters();

                string[] arrayFields = buffer.Split((char)GS);


                // Four fields: code, ssid, password and mesh id.
                if (arrayFields.Length == 4)
                {
                    e.result = true;
                    e.ssid = arrayFields[1];
                    e.password = arrayFields[2];
                    e.meshId = arrayFields[3];
                }


                if (MessageReceived_iot_GetNetworkConfigurationParameters != null)
                {
                    MessageReceived_iot_GetNetworkConfigurationParameters(this, e);
                }
            }


            if (buffer[0] == 'D' && buffer[1] == 'B')
            {
                //'DB' - GetDebugInfo

                EventArgs_MessageReceived_iot_GetDebugInfo e = new EventArgs_MessageReceived_iot_GetDebugInfo();

                string[] arrayFields = buffer.Split((char)GS);


                // The field count selects the layout. A count other than 21, 29 or 33 raises the
                // event with result false and every field empty.
                if (arrayFields.Length == 21) //vecchia versione
                {
                    e.result = true;

                    e.macAddr = arrayFields[1];
                    e.devType = arrayFields[2];
                    e.address = arrayFields[3];
                    e.uid = arrayFields[4];
                    e.ota = arrayFields[5];
                    e.days = arrayFields[6];
                    e.hours = arrayFields[7];
                    e.min = arrayFields[8];
                    e.sec = arrayFields[9];
                    e.heap = arrayFields[10];

                    e.WSSrvConn = arrayFields[11];
                    e.TCPSrvConn = arrayFields[12];
                    e.supervStatus = arrayFields[13];
                    e.cloudStatus = arrayFields[14];

                    e.volt = arrayFields[15];
                    e.curr = arrayFields[16];
                    e.pwr = arrayFields[17];
                    e.rssi = arrayFields[18];
                    e.layer = arrayFields[19];

                    e.execTask = arrayFields[20];
                }
                else if (arrayFields.Length == 29) //3.3.1
                {
                    e.result = true;

                    e.macAddr = arrayFields[1];
                    e.devType = arrayFields[2];
                    e.address = arrayFields[3];
                    e.uid = arrayFields[4];
                    e.ota = arrayFields[5];
                    e.days = arrayFields[6];
                    e.hours = arrayFields[7];
                    e.min = arrayFields[8];
                    e.sec = arrayFields[9];
                    e.heap = arrayFields[10];

                    e.WSSrvConn = arrayFields[11];
                    e.TCPSrvConn = arrayFields[12];
                    e.supervStatus = arrayFields[13];
                    e.cloudStatus = arrayFields[14];

                    e.volt = arrayFields[15];
                    e.curr = arrayFields[16];
                    e.pwr = arrayFields[17];
                    e.rssi = arrayFields[18];
                    e.layer = arrayFields[19];

                    e.minHeap = arrayFields[20];
                    e.parentDisconnectionCounter = arrayFields[21];

                    e.supervClosedByPeerDisconnectionCounter = arrayFields[22];
                    e.supervKeepaliveDisconnectionCounter = arrayFields[23];
                    e.supervRecvErrorDisconnectionCounter = arrayFields[24];

                    e.cloudClosedByPeerDisconnectionCounter = arrayFields[25];
                    e.cloudKeepaliveDisconnectionCounter = arrayFields[26];
                    e.cloudRecvErrorDisconnectionCounter = arrayFields[27];

                    e.execTask = arrayFields[28];
                }
                else if (arrayFields.Length == 33) //3.5.X
                {
                    e.result = true;

                    e.macAddr = arrayFields[1];
                    e.devType = arrayFields[2];
                    e.address = arrayFields[3];
                    e.uid = arrayFields[4];
                    e.ota = arrayFields[5];
                    e.days = arrayFields[6];
                    e.hours = arrayFields[7];
                    e.min = arrayFields[8];
                    e.sec = arrayFields[9];
                    e.heap = arrayFields[10];

                    e.WSSrvConn = arrayFields[11];
                    e.TCPSrvConn = arrayFields[12];
                    e.supervStatus = arrayFields[13];
                    e.cloudStatus = arrayFields[14];

                    e.volt = arrayFields[15];
                    e.curr = arrayFields[16];
                    e.pwr = arrayFields[17];
                    e.rssi = arrayFields[18];
                    e.layer = arrayFields[19];

                    e.minHeap = arrayFields[20];
                    e.parentDisconnectionCounter = arrayFields[21];

                    e.supervClosedByPeerDisconnectionCounter = arrayFields[22];
                    e.supervKeepaliveDisconnectionCounter = arrayFields[23];
                    e.supervRecvErrorDisconnectionCounter = arrayFields[24];

                    e.cloudClosedByPeerDisconnectionCounter = arrayFields[25];
                    e.cloudKeepaliveDisconnectionCounter = arrayFields[26];
                    e.cloudRecvErrorDisconnectionCounter = arrayFields[27];

                    e.parentMacAddr = arrayFields[28];
                    e.powerFactor = arrayFields[29];
                    e.fwVer = arrayFields[30];
                    e.chipTemp = arrayFields[31];

                    e.execTask = arrayFields[32];
                }

                if (MessageReceived_iot_GetDebugInfo != null)
                {
                    MessageReceived_iot_GetDebugInfo(this, e);
                }
            }




            // buffer[3] selects the G subcommand; the Length > 3 test keeps that read in range.
            if (buffer[0] == 'R' && buffer[1] == 'O' && buffer.Length > 3 && buffer[3] == 'G')
            {
                //'RO G' - GetAllRoutineNames

                EventArgs_MessageReceived_iot_GetAllRoutineNames e = new EventArgs_MessageReceived_iot_GetAllRoutineNames();

                string[] arrayFields = buffer.Split((char)GS);


                // For example, 18 fields: "RO", "G", then 16 names at positions 2 to 17, copied
                // into name[0] to name[15].
                if (arrayFields.Length == NUM_ROUTINE + 2)
                {
                    e.result = true;

                    for (int i = 0; i < NUM_ROUTINE; i++)
                    {
                        e.name[i] = arrayFields[i + 2];
                    }
                }


                if (MessageReceived_iot_GetAllRoutineNames != null)
                {
                    MessageReceived_iot_GetAllRoutineNames(this, e);
                }
            }





            // Same layout as RO G: "RT", "L", then NUM_ROOMS names at positions 2 and up.
            if (buffer[0] == 'R' && buffer[1] == 'T' && buffer.Length > 3 && buffer[3] == 'L')
            {
                //'RT L' - RoomsTable

                EventArgs_MessageReceived_iot_GetRoomsTable e = new EventArgs_MessageReceived_iot_GetRoomsTable();

                string[] arrayFields = buffer.Split((char)GS);


                if (arrayFields.Length == NUM_ROOMS + 2)
                {
                    e.result = true;

                    for (int i = 0; i < NUM_ROOMS; i++)
                    {
                        e.name[i] = arrayFields[i + 2];
                    }
                }


                if (MessageReceived_iot_GetRoomsTable != null)
                {
                    MessageReceived_iot_GetRoomsTable(this, e);
                }
            }





            if (buffer[0] == 'N' && buffer[1] == 'M')
            {
                //'NM' - MeshNodesNumber

                EventArgs_MessageReceived_iot_GetMeshNodesNumber e = new EventArgs_MessageReceived_iot_GetMeshNodesNumber();

                string[] arrayFields = buffer.Split((char)GS);


                if (arrayFields.Length == 2)
                {
                    e.result = true;

                    // ToUInt32 throws on negative text; the value is then cast to int.
                    e.nodesNumber = (int)Convert.ToUInt32(arrayFields[1]);
                }


                if (MessageReceived_iot_GetMeshNodesNumber != null)
                {
                    MessageReceived_iot_GetMeshNodesNumber(this, e);
                }
            }






            if (buffer[0] == 'G' && buffer[1] == 'N')
            {
                //'GN' - GetPlantName

                EventArgs_MessageReceived_iot_GetPlantName e = new EventArgs_MessageReceived_iot_GetPlantName();

                string[] arrayFields = buffer.Split((char)GS);



                // The plant name is the only field after the code.
                if (arrayFields.Length == 2)
                {
                    e.result = true;

                    e.plantName = arrayFields[1];
                }


                if (MessageReceived_iot_GetPlantName != null)
                {
                    MessageReceived_iot_GetPlantName(this, e);
                }
            }






            if (buffer[0] == 'N' && buffer[1] == 'S')
            {
                //NS

                EventArgs_MessageReceived_iot_NotifyStatus e = new EventArgs_MessageReceived_iot_NotifyStatus();

                string[] arrayFields = buffer.Split((char)GS);



                // The five-field form carries mac, alive, uid and fw, with uid and fw in hex, so
                // "1A" gives 26.
                if (arrayFields.Length == 5)
                {
                    e.result = true;

                    e.macAddr = arrayFields[1];
                    e.alive = ((arrayFields[2] == "1") ? true : false);
                    e.uid = Convert.ToInt32(arrayFields[3], 16);
                    e.fw = Convert.ToInt32(arrayFields[4], 16);
                }
                if (arrayFields.Length == 6)
                {
                    e.result = true;

                    e.macAddr = arrayFields[1];
                    e.alive = ((arrayFields[2] == "1") ? true : false);
                    e.uid = Convert.ToInt32(arrayFields[3], 16);
                    e.fw = Convert.ToInt32(arrayFields[4], 16);
                    e.onOffStatus = Convert.ToInt32(arrayFields[5], 16); //new thermostat algorithm
                }

                if (MessageReceived_iot_NotifyStatus != null)
                {
                    MessageReceived_iot_NotifyStatus(this, e);
                }
            }


            // NAC is a three-letter code. buffer[2] is checked so that "NA" followed by another
            // letter is not taken.
            if (buffer[0] == 'N' && buffer[1] == 'A' && buffer.Length > 2 && buffer[2] == 'C')
            {
                //NAC
                EventArgs_MessageReceived_iot_NotifyConnNotAvailable e = new EventArgs_MessageReceived_iot_NotifyConnNotAvailable();

                string[] arrayFields = buffer.Split((char)GS);

                if (arrayFields.Length > 1)
                {
                    e.result = true;
                    // This replaces the list made in the constructor. A reply containing only the
                    // code keeps the empty list, with result false.
                    e.ip_addresses = new List<string>();
                    for (int i = 1; i < arrayFields.Length; i++)
                    {
                        e.ip_addresses.Add(arrayFields[i]);
                    }
                }

                if (MessageReceived_iot_NotifyConnNotAvailable != null)
                {
                    MessageReceived_iot_NotifyConnNotAvailable(this, e);
                }
            }





            if (buffer[0] == 'W' && buffer[1] == 'I')
            {
                //	'WI' - GetWifiInfo

                EventArgs_MessageReceived_iot_GetWifiInfo e = new EventArgs_MessageReceived_iot_GetWifiInfo();

                string[] arrayFields = buffer.Split((char)GS);


                // Six fields: code, ip, netmask, gateway, then channel and rssi in decimal.
                if (arrayFields.Length == 6)
                {
                    e.result = true;

                    e.ipAddr = arrayFields[1];
                    e.netmask = arrayFields[2];
                    e.gateway = arrayFields[3];
                    e.channel = Convert.ToInt32(arrayFields[4]);
                    e.rssi = Convert.ToInt32(arrayFields[5]);
                }


                if (MessageReceived_iot_GetWifiInfo != null)
                {
                    MessageReceived_iot_GetWifiInfo(this, e);
                }
            }




            if (buffer[0] == 'N' && buffer[1] == 'Q')
            {
                //'NQ' - GetSecureNetworkConfiguration

                EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters e = new EventArgs_MessageReceived_iot_GetNetworkConfigurationParameters();

                string[] arrayFields = buffer.Split((char)GS);


                // A two-field FAIL reply, like any unrecognised layout, leaves result false. Only
                // four fields fill in the credentials, and the NP event is raised in every case.
                if (arrayFields.Length == 2 && arrayFields[1] == "FAIL")
                {
                    e.result = false;
                }
                else if (arrayFields.Length == 4)
                {
                    e.result = true;
                    e.ssid = arrayFields[1];
                    e.password = arrayFields[2];
                    e.meshId = arrayFields[3];
                }


                if (MessageReceived_iot_GetNetworkConfigurationParameters != null)
                {
                    MessageReceived_iot_GetNetworkConfigurationParameters(this, e);
                }
            }





            if (buffer.Length > 3 && buffer[0] == 'R' && buffer[1] == 'C')
            {
                //'RC' - RouterChange
                EventArgs_MessageReceived_iot_RouterChange e = new EventArgs_MessageReceived_iot_RouterChange();

                if (buffer[3] == 'A')
                {
                    e.dest = MeshDevice.ACCESS_POINT;

                    string[] arrayFields = buffer.Split((char)GS);

                    // Access-point and root-node replies carry only the SSID and password after
                    // the device letter.
                    if (arrayFields.Length == 4)
                    {
                        e.ssid = arrayFields[2];
                        e.pwd = arrayFields[3];
                        e.result = true;
                    }


                }

                if (buffer[3] == 'R')
                {
                    e.dest = MeshDevice.ROOT_NODE;

                    string[] arrayFields = buffer.Split((char)GS);

                    if (arrayFields.Length == 4)
                    {
                        e.ssid = arrayFields[2];
                        e.pwd = arrayFields[3];
                        e.result = true;
                    }
                }

                if (buffer[3] == 'N')
                {
                    e.dest = MeshDevice.NODE;

                    string[] arrayFields = buffer.Split((char)GS);

                    // The node reply puts the MAC before the SSID, giving five fields.
                    if (arrayFields.Length == 5)
                    {
                        e.macAddr = arrayFields[2];
                        e.ssid = arrayFields[3];
                        e.pwd = arrayFields[4];
                        e.result = true;
                    }
                }


                if (MessageReceived_iot_RouterChange != null)
                {
                    MessageReceived_iot_RouterChange(this, e);
                }


            }





            if (buffer[0] == 'T' && buffer[1] == 'M')
            {
                //'TM' - GetTaskMemoryConsumption
                EventArgs_MessageReceived_iot_GetTaskMemoryConsumption e = new EventArgs_MessageReceived_iot_GetTaskMemoryConsumption();

                string[] arrayFields = buffer.Split((char)GS);


                // At least 11 fields are required, and any extras are ignored. hw_ver and the DNS
                // values are parsed as decimal.
                if (arrayFields.Length >= 11)
                {
                    e.result = true;
                    e.macAddr = arrayFields[1];
                    e.memCons = arrayFields[2];
                    e.hw_ver = Convert.ToInt32(arrayFields[3]);
                    e.dns_ip = arrayFields[4];
                    e.dns_used = Convert.ToInt32(arrayFields[5]);
                    e.dns_resolved = Convert.ToInt32(arrayFields[6]);
                    e.dns_resolved_ip = arrayFields[7];
                    e.dns_res_attempts = Convert.ToInt32(arrayFields[8]);
                    e.sup_disc_counter = Convert.ToInt32(arrayFields[9]);
                    e.cloud_disc_counter = Convert.ToInt32(arrayFields[10]);
                }




                if (MessageReceived_iot_GetTaskMemoryConsumption != null)
                {
                    MessageReceived_iot_GetTaskMemoryConsumption(this, e);
                }
            }




            if (buffer[0] == 'T' && buffer[1] == 'T')
            {
                //'TT' - GetThermostatsTable
                EventArgs_MessageReceived_iot_GetThermostatsTable e = new EventArgs_MessageReceived_iot_GetThermostatsTable();

                string[] arrayFields = buffer.Split((char)GS);

                // This needs 3 + 10 * 14 = 143 fields: the code, two counts, then ten thermostat
                // blocks of 14 fields each.
                if (arrayFields.Length >= 3 + 10 * 14)
                {
                    e.result = true;

                    e.tot_th_num = Convert.ToInt32(arrayFields[1]);
                    e.th_num = Convert.ToInt32(arrayFields[2]);

                    // Block i starts at field 3 + 14i, so thermostat 1 has its address at field 17
                    // and its year at field 30. Humidity is decimal, while data1 to data3, offset
                    // and antifrost are hex.
                    for (int i = 0; i < 10; i++)
                    {
                        e.address[i] = arrayFields[(3 + i * 14)];
                        e.temperature[i] = arrayFields[(4 + i * 14)];
                        e.setp[i] = arrayFields[(5 + i * 14)];
                        e.humidity[i] = Convert.ToInt32(arrayFields[(6 + i * 14)]);
                        e.data1[i] = Convert.ToInt32(arrayFields[(7 + i * 14)], 16);
                        e.data2[i] = Convert.ToInt32(arrayFields[(8 + i * 14)], 16);
                        e.data3[i] = Convert.ToInt32(arrayFields[(9 + i * 14)], 16);
                        e.offset[i] = Convert.ToInt32(arrayFields[(10 + i * 14)], 16);
                        e.antifrost[i] = Convert.ToInt32(arrayFields[(11 + i * 14)], 16);
                        e.hours[i] = arrayFields[(12 + i * 14)]; //RTC_time_byte.hours;
                        e.minutes[i] = arrayFields[(13 + i * 14)]; //RTC_time_byte.minutes;
                        e.day[i] = arrayFields[(14 + i * 14)]; //RTC_time_byte.day;
                        e.month[i] = arrayFields[(15 + i * 14)]; //RTC_time_byte.month;
                        e.year[i] = arrayFields[(16 + i * 14)]; //RTC_time_byte.year;
                    }
                }

                if (MessageReceived_iot_GetThermostatsTable != null)
                {
                    MessageReceived_iot_GetThermostatsTable(this, e);
                }
            }







            if (buffer[0] == 'C' && buffer[1] == 'C')
            {
                //'CC' - CredentialsCheck
                EventArgs_MessageReceived_iot_CredentialsCheck e = new EventArgs_MessageReceived_iot_CredentialsCheck();

                string[] arrayFields = buffer.Split((char)GS);

                // Any reply with a second field counts as a result, and extra fields are ignored.
                if (arrayFields.Length >= 2)
                {
                    e.result = true;

                    e.check_result = (CredentialsCheckResults)Convert.ToInt32(arrayFields[1]);
                }

                if (MessageReceived_iot_CredentialsCheck != null)
                {
                    MessageReceived_iot_CredentialsCheck(this, e);
                }
            }






            //GL
            if (buffer[0] == 'G' && buffer[1] == 'L')
            {

                EventArgs_MessageReceived_iot_GetLanParameters e = new EventArgs_MessageReceived_iot_GetLanParameters();

                string[] arrayFields = buffer.Split((char)GS);


                if (arrayFields.Length == 6)
                {
                    e.result = true;

                    // The flag field goes through ToInt32, so non-numeric text throws before the
                    // address fields are read.
                    e.fixedIP = (Convert.ToInt32(arrayFields[1])>0) ? true : false;
                    e.ipAddress = arrayFields[2];
                    e.netmask = arrayFields[3];
                    e.gw = arrayFields[4];
                    e.dns = arrayFields[5];
                }

                
                if (MessageReceived_iot_GetLanParameters != null)
                {
                    MessageReceived_iot_GetLanParameters(this, e);
                }

            }




            //SL
            if (buffer[0] == 'S' && buffer[1] == 'L')
            {

                EventArgs_MessageReceived_iot_SetLanParameters e = new EventArgs_MessageReceived_iot_SetLanParameters();

                string[] arrayFields = buffer.Split((char)GS);


                if (arrayFields.Length == 2)
                {
                    e.result = true;
                    // is_set is true only for the exact text "OK"; any other value, including
                    // "ok", gives false.
                    e.is_set = (arrayFields[1] == "OK") ? true : false;
                }

                
                if (MessageReceived_iot_SetLanParameters != null)
                {
                    MessageReceived_iot_SetLanParameters(this, e);
                }
            }








        }




        private void ParseAbmMessage(string buffer)
        {

        }

        private void ParseOtaMessage(string buffer)
        {

        }



    }
}
