/*
 * Checks AVEFirmwareCreator.mergeFiles against real files. The constructor writes two small
 * partitions into a temporary folder for each instance, each test merges them or fails to, and
 * Dispose removes the folder.
 */
using System;
using System.IO;
using System.Linq;
using System.Text;
using LibFileFirmwareMerge;
using Xunit;

// mergeFiles joins two partition files behind an AVEFW header.
public class AVEFirmwareCreatorTests : IDisposable
{
    /// <summary>
    /// A fresh GUID for each instance keeps the tests apart, since xUnit builds a new class
    /// instance for each Fact.
    /// </summary>
    readonly string folder = Path.Combine(Path.GetTempPath(), "AVEFirmwareCreatorTests_" + Guid.NewGuid().ToString("N"));
    readonly string fw1, fw2, output;

    public AVEFirmwareCreatorTests()
    {
        Directory.CreateDirectory(folder);
        fw1 = Path.Combine(folder, "fw1.bin");
        fw2 = Path.Combine(folder, "fw2.bin");
        output = Path.Combine(folder, "merged.bin");
        File.WriteAllBytes(fw1, new byte[] { 0x00, 0x11, 0xFE, 0xFF });
        File.WriteAllBytes(fw2, new byte[] { 0xA1, 0xA2, 0xA3, 0xA4, 0xA5, 0xA6 });
    }

    public void Dispose() => Directory.Delete(folder, true);

    [Fact]
    public void MergeWritesTheHeaderThenBothPartitions()
    {
        Assert.Equal(0, AVEFirmwareCreator.mergeFiles("002F", "03", "07", 2, fw1, fw2, output, 10));

        byte[] merged = File.ReadAllBytes(output);
        // The first partition's length, 4, appears as nine decimal digits, and the last argument,
        // 10, appears as the single digit A.
        string header = "AVEFW" + "002F" + "03" + "07" + "2" + "000000004" + "A" + new string('F', 25) + "\n";
        Assert.Equal(header, Encoding.ASCII.GetString(merged, 0, header.Length));
        Assert.Equal(File.ReadAllBytes(fw1).Concat(File.ReadAllBytes(fw2)), merged.Skip(header.Length));
    }

    [Fact]
    public void MissingPartitionFilesGiveTheirCodes()
    {
        string missing = Path.Combine(folder, "missing.bin");

        Assert.Equal(1, AVEFirmwareCreator.mergeFiles("002F", "03", "07", 2, missing, fw2, output, 10));
        Assert.Equal(2, AVEFirmwareCreator.mergeFiles("002F", "03", "07", 2, fw1, missing, output, 10));
        // A missing input yields its return code without creating the output file.
        Assert.False(File.Exists(output));
    }
}
