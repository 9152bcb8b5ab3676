// ResxGen: writes the .resx file a WinForms designer (X.Designer.vb) or a My.Resources
// designer (Resources.Designer.vb) reads, with one entry for every resources.GetObject("key")
// it finds, of the type the code casts it to, holding blank placeholder art:
//   ImageListStreamer -> the serialized image-list form (MSFt header, RLE-coded, one 32 bpp
//                        strip bitmap) with as many blank images as the designer names keys;
//   Icon              -> a blank 32x32 icon;
//   Image / Bitmap    -> a blank PNG (16x16, or WxH when the key's name holds "_WxH").
// Usage: mono ResxGen.exe <designer .vb> [<output .resx>]
//   The default output is the designer's path with ".Designer.vb" (or ".vb") replaced by ".resx".
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Formatters.Binary;
using System.Text;
using System.Text.RegularExpressions;
using System.Xml;

namespace ResxGen
{
    internal static class Program
    {
        /// <summary>
        /// Returns 2 when no designer path is given and 0 once the file is written. All entries are
        /// collected before anything is written. A key whose type cannot be found is reported on
        /// stderr and left out, and the run goes on.
        /// </summary>
        private static int Main(string[] args)
        {
            if (args.Length < 1)
            {
                Console.Error.WriteLine("usage: ResxGen <designer .vb> [<output .resx>]");
                return 2;
            }
            string source = File.ReadAllText(args[0]);
            string output = args.Length > 1 ? args[1] : DefaultOutput(args[0]);

            // An ordered list, so the .resx holds the entries in the order their keys first appear
            // in the designer; seen only filters out repeats.
            var entries = new List<KeyValuePair<string, string>>(); // key -> type
            var seen = new HashSet<string>();
            foreach (Match m in Regex.Matches(source, "GetObject\\(\"([^\"]+)\""))
            {
                string key = m.Groups[1].Value;
                // A repeated key keeps the type found at its first occurrence.
                if (!seen.Add(key)) continue;
                // The cast type follows the call in VB's CType(resources.GetObject("k"), T), so
                // the search runs in the 300 characters starting at the match. Math.Min shortens
                // that window for a call near the end of the source.
                string tail = source.Substring(m.Index, Math.Min(300, source.Length - m.Index));
                // The \b stops Image from matching the start of ImageListStreamer, so the regex
                // falls through to the longer alternative for a streamer cast.
                Match t = Regex.Match(tail, "(?:System\\.Drawing\\.|System\\.Windows\\.Forms\\.)(Icon|Image|Bitmap|ImageListStreamer)\\b");
                if (!t.Success) { Console.Error.WriteLine("skipped (unknown type): " + key); continue; }
                entries.Add(new KeyValuePair<string, string>(key, t.Groups[1].Value));
            }

            // UTF8Encoding(false) writes the file without a byte-order mark.
            using (XmlWriter w = XmlWriter.Create(output, new XmlWriterSettings { Indent = true, Encoding = new UTF8Encoding(false) }))
            {
                w.WriteStartElement("root");
                // These four resheader entries come before any data element, as the resx format
                // lays them out.
                Header(w, "resmimetype", "text/microsoft-resx");
                Header(w, "version", "2.0");
                Header(w, "reader", "System.Resources.ResXResourceReader, System.Windows.Forms, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089");
                Header(w, "writer", "System.Resources.ResXResourceWriter, System.Windows.Forms, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089");
                foreach (var e in entries)
                {
                    w.WriteStartElement("data");
                    w.WriteAttributeString("name", e.Key);
                    byte[] value;
                    if (e.Value == "ImageListStreamer")
                    {
                        // The part of the key before its last dot names the image list; for
                        // example, "ImageList1.ImageStream" gives "ImageList1". A key with no dot
                        // makes LastIndexOf return -1, and Substring throws.
                        string list = e.Key.Substring(0, e.Key.LastIndexOf('.'));
                        value = SerializedStreamer(ImageListData(ImageCount(source, list), ImageSize(source, list)));
                        // A streamer entry is a BinaryFormatter payload that records its own type,
                        // so it gets no type attribute.
                        w.WriteAttributeString("mimetype", "application/x-microsoft.net.object.binary.base64");
                    }
                    else
                    {
                        bool icon = e.Value == "Icon";
                        // Every icon is 32x32; image and bitmap sizes come from the key's name.
                        value = icon ? BlankIcon(32) : BlankPng(SizeFromName(e.Key));
                        w.WriteAttributeString("type", icon
                            ? "System.Drawing.Icon, System.Drawing"
                            : "System.Drawing.Bitmap, System.Drawing");
                        // Icons and bitmaps are raw file bytes, and the type attribute tells the
                        // reader which class to build from them.
                        w.WriteAttributeString("mimetype", "application/x-microsoft.net.object.bytearray.base64");
                    }
                    // InsertLineBreaks wraps the base64 text every 76 characters.
                    w.WriteElementString("value", Convert.ToBase64String(value, Base64FormattingOptions.InsertLineBreaks));
                    w.WriteEndElement();
                }
                w.WriteEndElement();
            }
            Console.WriteLine(output + ": " + entries.Count + " entries");
            return 0;
        }

        private static string DefaultOutput(string designer)
        {
            // For example, "Form1.Designer.vb" gives "Form1.resx", and "Resources.vb" gives
            // "Resources.resx" through ChangeExtension.
            if (designer.EndsWith(".Designer.vb", StringComparison.OrdinalIgnoreCase))
                return designer.Substring(0, designer.Length - ".Designer.vb".Length) + ".resx";
            return Path.ChangeExtension(designer, ".resx");
        }

        private static void Header(XmlWriter w, string name, string value)
        {
            w.WriteStartElement("resheader");
            w.WriteAttributeString("name", name);
            w.WriteElementString("value", value);
            w.WriteEndElement();
        }

        private static int ImageCount(string source, string list)
        {
            // Starts at 1, so a list with no SetKeyName lines still gets one image. Math.Max keeps
            // the highest index plus one whatever the order of the lines; SetKeyName(0) through
            // SetKeyName(6) gives 7.
            int count = 1;
            foreach (Match m in Regex.Matches(source, Regex.Escape(list) + "\\.Images\\.SetKeyName\\((\\d+)"))
                count = Math.Max(count, int.Parse(m.Groups[1].Value) + 1);
            return count;
        }

        private static Size ImageSize(string source, string list)
        {
            // Matches only VB's form "ImageList1.ImageSize = New System.Drawing.Size(24, 24)".
            // Without such a line, the size is 16x16.
            Match m = Regex.Match(source, Regex.Escape(list) + "\\.ImageSize = New System\\.Drawing\\.Size\\((\\d+), *(\\d+)\\)");
            return m.Success ? new Size(int.Parse(m.Groups[1].Value), int.Parse(m.Groups[2].Value)) : new Size(16, 16);
        }

        private static Size SizeFromName(string key)
        {
            // The first "_WxH" in the key wins; for example, "Logo_48x32.Image" gives 48x32, and a
            // key without that pattern gives 16x16.
            Match m = Regex.Match(key, "_(\\d+)x(\\d+)");
            return m.Success ? new Size(int.Parse(m.Groups[1].Value), int.Parse(m.Groups[2].Value)) : new Size(16, 16);
        }

        /// <summary>The image-list stream: "MSFt", then RLE (count, byte) pairs of the list
        /// header ("IL", version 0x101, count, max, grow, cx, cy, back color, flags, 4 overlays)
        /// followed by a 32 bpp bitmap file holding the images 4 to a row.</summary>
        private static byte[] ImageListData(int count, Size size)
        {
            const int columns = 4;
            // Rounds up to whole rows; 5 images in 4 columns need 2 rows.
            int rows = (count + columns - 1) / columns;
            var plain = new MemoryStream();
            var w = new BinaryWriter(plain);
            w.Write((byte)'I'); w.Write((byte)'L');
            w.Write((ushort)0x101);
            w.Write((ushort)count);
            // Writes count again as the max field and then columns as the grow field, in the order
            // the summary lists them.
            w.Write((ushort)count);
            w.Write((ushort)columns);
            w.Write((ushort)size.Width);
            w.Write((ushort)size.Height);
            w.Write(0xFFFFFFFFu);        // CLR_NONE
            w.Write((ushort)0x20);       // ILC_COLOR32, no mask
            for (int i = 0; i < 4; i++) w.Write((short)-1);
            // The strip is columns x width by rows x height; 5 images of 16x16 give a 64x32
            // bitmap.
            WriteBitmap32(w, columns * size.Width, rows * size.Height);
            w.Flush();

            var data = new MemoryStream();
            data.Write(new[] { (byte)'M', (byte)'S', (byte)'F', (byte)'t' }, 0, 4);
            byte[] bytes = plain.ToArray();
            // Each run is stored as a (length, byte) pair. The length is capped at 255 so it fits
            // in one byte. The 64x32 strip holds 8192 bytes of 0xFF after the all-zero header
            // fields, which gives 32 runs of 255 and one of 32.
            for (int i = 0; i < bytes.Length;)
            {
                int run = 1;
                while (i + run < bytes.Length && run < 255 && bytes[i + run] == bytes[i]) run++;
                data.WriteByte((byte)run);
                data.WriteByte(bytes[i]);
                i += run;
            }
            return data.ToArray();
        }

        /// <summary>A bottom-up 32 bpp BMP file, all white (the blank placeholder).</summary>
        private static void WriteBitmap32(BinaryWriter w, int width, int height)
        {
            // 4 bytes per pixel at 32 bpp.
            int pixels = width * height * 4;
            w.Write((byte)'B'); w.Write((byte)'M');
            // BITMAPFILEHEADER: total file size is the 14-byte file header, plus the 40-byte info
            // header, plus the pixels; then a reserved zero and the offset of the pixel data.
            w.Write(14 + 40 + pixels);
            w.Write(0);
            w.Write(14 + 40);
            // BITMAPINFOHEADER: a positive height marks the rows as stored bottom-up.
            w.Write(40); w.Write(width); w.Write(height);
            w.Write((short)1); w.Write((short)32);
            w.Write(0); w.Write(0);      // BI_RGB; image size 0 (allowed for BI_RGB)
            w.Write(0); w.Write(0); w.Write(0); w.Write(0);
            // Each 0xFFFFFFFF pixel writes bytes B, G, R and A as 0xFF, which is opaque white.
            for (int i = 0; i < width * height; i++) w.Write(0xFFFFFFFFu);
        }

        /// <summary>BinaryFormatter form of System.Windows.Forms.ImageListStreamer, whose only
        /// serialized member is "Data".</summary>
        private static byte[] SerializedStreamer(byte[] data)
        {
            var ms = new MemoryStream();
            // StreamerForm stands in for the WinForms type at serialization, so this tool never
            // has to build an ImageListStreamer itself.
            new BinaryFormatter().Serialize(ms, new StreamerForm(data));
            return ms.ToArray();
        }

        [Serializable]
        private sealed class StreamerForm : ISerializable
        {
            private readonly byte[] _data;
            public StreamerForm(byte[] data) { _data = data; }

            public void GetObjectData(SerializationInfo info, StreamingContext context)
            {
                // Setting AssemblyName and FullTypeName makes BinaryFormatter record the stream as
                // System.Windows.Forms.ImageListStreamer. Deserializing it then builds that class
                // from the single "Data" value.
                info.AssemblyName = "System.Windows.Forms, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089";
                info.FullTypeName = "System.Windows.Forms.ImageListStreamer";
                info.AddValue("Data", _data, typeof(byte[]));
            }
        }

        private static byte[] BlankPng(Size size)
        {
            using (var bmp = new Bitmap(size.Width, size.Height))
            using (var ms = new MemoryStream())
            {
                // The bitmap is saved just as new Bitmap created it, with no drawing, so only its
                // size comes from the key.
                bmp.Save(ms, ImageFormat.Png);
                return ms.ToArray();
            }
        }

        /// <summary>An .ico file with one transparent 32 bpp image.</summary>
        private static byte[] BlankIcon(int side)
        {
            var ms = new MemoryStream();
            var w = new BinaryWriter(ms);
            // The 1 bpp AND mask pads each row to 4 bytes; a side of 32 gives 4 bytes.
            int maskRow = ((side + 31) / 32) * 4;
            // For a side of 32, the image is 40 + 4096 + 128 = 4264 bytes.
            int imageBytes = 40 + side * side * 4 + maskRow * side;
            // ICONDIR: reserved 0, type 1 (icon), and one image.
            w.Write((short)0); w.Write((short)1); w.Write((short)1);
            // ICONDIRENTRY width and height are single bytes, then a color count of 0 and a
            // reserved byte.
            w.Write((byte)side); w.Write((byte)side); w.Write((byte)0); w.Write((byte)0);
            // The image data starts at offset 22: the 6-byte ICONDIR plus the 16-byte entry.
            w.Write((short)1); w.Write((short)32); w.Write(imageBytes); w.Write(6 + 16);
            // An icon's BITMAPINFOHEADER doubles the height to cover the color image and the AND
            // mask together.
            w.Write(40); w.Write(side); w.Write(side * 2);
            w.Write((short)1); w.Write((short)32);
            w.Write(0); w.Write(side * side * 4 + maskRow * side);
            w.Write(0); w.Write(0); w.Write(0); w.Write(0);
            // All-zero 32 bpp pixels carry alpha 0.
            for (int i = 0; i < side * side; i++) w.Write(0);
            // Mask bits set to 1 mark every pixel as transparent.
            for (int i = 0; i < maskRow * side; i++) w.Write((byte)0xFF);
            w.Flush();
            return ms.ToArray();
        }
    }
}
