/*
 * Tests the DominaPlus frame builder and reply parser. Frame and Fields rebuild the wire format on
 * their own, so request bytes can be compared whole and replies can be fed to ParseDplusCommand.
 * Each test uses a fresh instance and captures the results from the events it raises.
 */
using System.Collections.Generic;
using System.Linq;
using System.Text;
using GarnoBex;
using Xunit;

// The DominaPlus frames the IoT device manager sends and the replies it handles.
public class BRIBELIADominaPlusTests
{
  const char STX = '\x02', ETX = '\x03', EOT = '\x04', GS = '\x1D';

  // STX body ETX hh EOT, hh = 0xFF - XOR of STX..ETX in two upper-case hex digits.
  static byte[] Frame(string body)
  {
    string framed = STX + body + ETX;
    // The XOR starts at zero and runs over STX, every body character and ETX, but not over the
    // checksum digits or EOT.
    int xor = framed.Aggregate(0, (crc, c) => crc ^ c);
    return Encoding.ASCII.GetBytes(framed + (0xFF - xor).ToString("X2") + EOT);
  }

  static string Fields(params string[] fields) => string.Join(GS.ToString(), fields);

  [Fact]
  public void RequestFramesCarryTheirChecksum()
  {
    var dominaPlus = new BRIBELIADominaPlus();

    // This frame is spelled out by hand: the XOR over STX, IOT, GS, DL and ETX is 0x46, and 0xFF -
    // 0x46 = 0xB9.
    Assert.Equal(Encoding.ASCII.GetBytes(STX + "IOT" + GS + "DL" + ETX + "B9" + EOT), dominaPlus.CreateMessage_IOT_GetDeviceList());
    Assert.Equal(Frame(Fields("IOT", "DR", "AABBCCDDEEFF")), dominaPlus.CreateMessage_IOT_DeviceReset("AABBCCDDEEFF"));
    Assert.Equal(Frame(Fields("OTA", "AABBCCDDEEFF", "OTA_START|1234")), dominaPlus.EncapsulateMessage("OTA", Fields("AABBCCDDEEFF", "OTA_START|1234")));
  }

  [Fact]
  public void DeviceListRepliesRaiseTheirStatus()
  {
    var dominaPlus = new BRIBELIADominaPlus();
    var answers = new List<BRIBELIADominaPlus.EventArgs_MessageReceived_iot_GetDeviceListPartialAnswer>();
    dominaPlus.MessageReceived_iot_GetDeviceListPartialAnswer += (sender, e) => answers.Add(e);

    dominaPlus.ParseDplusCommand(Frame(Fields("iot", "DL", "S")));
    // The name field's trailing BEL is expected back stripped, and the final A is expected as
    // roomId 10.
    dominaPlus.ParseDplusCommand(Frame(Fields("iot", "DL", "I1", "AABBCCDDEEFF", "1", "Kitchen\a", "05", "1F", "12AB", "003A", "1", "0102", "0", "A")));
    dominaPlus.ParseDplusCommand(Frame(Fields("iot", "DL", "E")));

    // One event is raised per frame, in arrival order: S, then the device line, then E.
    Assert.Equal(new[] { BRIBELIADominaPlus.DeviceListStatus.STARTED, BRIBELIADominaPlus.DeviceListStatus.RECEIVING, BRIBELIADominaPlus.DeviceListStatus.FINISHED },
                 answers.Select(e => e.status).ToArray());
    var device = answers[1];
    Assert.Equal(BRIBELIADominaPlus.MeshDevice.ROOT_NODE, device.meshType);
    Assert.Equal(new[] { "I1", "AABBCCDDEEFF", "Kitchen", "05", "1F", "12AB", "003A", "0102", "0" },
                 new[] { device.index, device.macAddr, device.name, device.devType, device.address, device.uid, device.uabc, device.fwVer, device.devStatus });
    Assert.True(device.alive);
    Assert.Equal(10, device.roomId);
  }

  [Fact]
  public void ConnectionNotAvailableListsTheAddresses()
  {
    var dominaPlus = new BRIBELIADominaPlus();
    BRIBELIADominaPlus.EventArgs_MessageReceived_iot_NotifyConnNotAvailable notice = null;
    dominaPlus.MessageReceived_iot_NotifyConnNotAvailable += (sender, e) => notice = e;

    // Every field after NAC is expected back as an address, in the order sent.
    dominaPlus.ParseDplusCommand(Frame(Fields("iot", "NAC", "127.0.0.1", "127.0.0.2")));

    Assert.True(notice.result);
    Assert.Equal(new[] { "127.0.0.1", "127.0.0.2" }, notice.ip_addresses);
  }
}
