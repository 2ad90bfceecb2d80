/*
 * Builds one firmware image by reading two binary files and writing an ASCII text header, then the
 * first file, then the second file, back to back into one output file. mergeFiles runs four stages
 * in order: read file one, read file two, build the header, write the output. Each stage catches
 * any exception and returns its own RESULT code, so the caller learns only which stage failed. The
 * header fields come from the caller's arguments plus the first file's length.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace LibFileFirmwareMerge
{
    public class AVEFirmwareCreator
    {
        /// <summary>
        /// mergeFiles returns these as int: 0 means success, and each other value names the stage
        /// that failed.
        /// </summary>
        private enum RESULT
        {
            OK=0,
            FILE_FW1_MISSING=1,
            FILE_FW2_MISSING=2,
            HEADER_CREATION_ERROR=3,
            FILE_FWCOMPLETE_CREATION_ERROR=4
        }

        /// <summary>
        /// this function creates the header, and then writes out the file with the header.
        /// </summary>
        /// <param name="UABC">The UABC the the proper 4 character format.</param>
        /// <param name="FWVersionMajor">versions will be written in the byte stream as they are</param>
        /// <param name="FWVersionMinor"></param>
        /// <param name="PartitionType"></param>
        /// <param name="filenameFW1">files will be opened, read, and written out in raw binary format.</param>
        /// <param name="filenameFW2"></param>
        /// <param name="filenameFWComplete"></param>
        public static int mergeFiles(string UABC, string FWVersionMajor, string FWVersionMinor, int PartitionType, string filenameFW1, string filenameFW2, string filenameFWComplete,int hardwareRevision)
        {
            byte[] dataFW1 = null;
            byte[] dataFW2 = null;
            byte[] dataCombinedHeader = null;
            byte[] dataCombined = null;
            int combinedLength = 0;
            
            try
            {
                dataFW1 = System.IO.File.ReadAllBytes(filenameFW1);
            }
            catch (Exception e)
            {
                return (int)RESULT.FILE_FW1_MISSING;
            }
            try
            {
                dataFW2 = System.IO.File.ReadAllBytes(filenameFW2);
            }
            catch (Exception e)
            {
                return (int)RESULT.FILE_FW2_MISSING;
            }

            try
            {
                System.Text.Encoding encoding = System.Text.Encoding.ASCII;
                byte[][] encodedHeader = new byte[8][];
                encodedHeader[0] = encoding.GetBytes("AVEFW");
                // Substring throws when an input is shorter than the width it takes, which returns
                // HEADER_CREATION_ERROR. Longer inputs are silently cut, so "ABCDE" becomes
                // "ABCD".
                encodedHeader[1] = encoding.GetBytes(UABC.Substring(0,4));
                encodedHeader[2] = encoding.GetBytes(FWVersionMajor.Substring(0,2));
                encodedHeader[3] = encoding.GetBytes(FWVersionMinor.Substring(0, 2));
                // This field is not padded, so its width follows the digit count: 3 gives one
                // byte, 12 gives two.
                encodedHeader[4] = encoding.GetBytes(PartitionType.ToString());
                // Left-pads the first file's length to nine digits: a 1234-byte file gives
                // "000001234". A longer number keeps only its last nine digits.
                string temp = "000000000" + dataFW1.Length.ToString();
                temp = temp.Substring(temp.Length - 9);
                encodedHeader[5] =encoding.GetBytes(temp);
                // The revision is written as one hex character: 10 gives "A", while 26 (hex "1A")
                // keeps only "1".
                encodedHeader[6] = encoding.GetBytes(hardwareRevision.ToString("X1").Substring(0,1));
                encodedHeader[7] = encoding.GetBytes("FFFFFFFFFFFFFFFFFFFFFFFFF" + "\n");

                //Determine total size of combined header:
                for (int i = 0; i < encodedHeader.Length; i++)
                {
                    combinedLength += encodedHeader[i].Length;
                }

                //Create a single header from the separate headers:
                int indexPtr = 0;
                dataCombinedHeader = new byte[combinedLength];
                for (int i = 0; i < encodedHeader.Length; i++)
                {
                    encodedHeader[i].CopyTo(dataCombinedHeader, indexPtr);
                    indexPtr += encodedHeader[i].Length;
                }


            }
            catch (Exception e)
            {
                return (int)RESULT.HEADER_CREATION_ERROR;
            }

            try
            {
                System.IO.FileStream outStream = new System.IO.FileStream(filenameFWComplete, System.IO.FileMode.Create);
                System.IO.BinaryWriter writer = new System.IO.BinaryWriter(outStream);


                // The first file starts at the header's length, and the second starts right after
                // it, at the offset the header's nine-digit length field records.
                dataCombined = new byte[combinedLength + dataFW1.Length + dataFW2.Length];
                dataCombinedHeader.CopyTo(dataCombined, 0);
                dataFW1.CopyTo(dataCombined, dataCombinedHeader.Length);
                dataFW2.CopyTo(dataCombined, dataCombinedHeader.Length + dataFW1.Length);

                writer.Write(dataCombined);
                outStream.Close();

            }
            catch (Exception e)
            {
                return (int)RESULT.FILE_FWCOMPLETE_CREATION_ERROR;
            }


        

            // This is reached only when all four stages succeeded.
            return (int)RESULT.OK;
        }
    }
}
