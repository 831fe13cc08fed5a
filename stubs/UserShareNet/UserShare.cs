// Stand-in for the controller's UserShareNet library, which can't be had here. The shared user
// area is a plain text file, one value a line as "TYPE ADDRESS VALUE", so that the running
// programs share it and a person can set an input by editing it. Its path comes from the
// environment variable USERSHARE_FILE, else usershare.txt in the system temp folder.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;

namespace UserShareNet
{
    public static class UserShare
    {
        static string FilePath
        {
            get
            {
                string path = Environment.GetEnvironmentVariable("USERSHARE_FILE");
                return string.IsNullOrEmpty(path) ? Path.Combine(Path.GetTempPath(), "usershare.txt") : path;
            }
        }

        // The file's lines, none where it is absent.
        static string[] Lines()
        {
            string path = FilePath;
            return File.Exists(path) ? File.ReadAllLines(path, Encoding.UTF8) : new string[0];
        }

        static string Prefix(string type, ushort address)
        {
            return type + " " + address + " ";
        }

        // The value stored under that type and address, or null where the file or the line is absent.
        static string Read(string type, ushort address)
        {
            string prefix = Prefix(type, address);
            string line = Lines().FirstOrDefault(l => l.StartsWith(prefix, StringComparison.Ordinal));
            return line == null ? null : line.Substring(prefix.Length);
        }

        // Replaces the line of that type and address, or adds it.
        static void Write(string type, ushort address, string value)
        {
            string prefix = Prefix(type, address);
            List<string> lines = Lines().Where(l => !l.StartsWith(prefix, StringComparison.Ordinal)).ToList();
            lines.Add(prefix + value);
            File.WriteAllLines(FilePath, lines);
        }

        public static void Get_BOOL(ushort address, out byte value)
        {
            byte.TryParse(Read("BOOL", address), NumberStyles.Integer, CultureInfo.InvariantCulture, out value);
        }

        public static void Set_BOOL(ushort address, byte value)
        {
            Write("BOOL", address, value.ToString(CultureInfo.InvariantCulture));
        }

        public static void Get_DINT(ushort address, out int value)
        {
            int.TryParse(Read("DINT", address), NumberStyles.Integer, CultureInfo.InvariantCulture, out value);
        }

        public static void Set_DINT(ushort address, int value)
        {
            Write("DINT", address, value.ToString(CultureInfo.InvariantCulture));
        }

        public static void Get_REAL(ushort address, out float value)
        {
            float.TryParse(Read("REAL", address), NumberStyles.Float, CultureInfo.InvariantCulture, out value);
        }

        public static void Set_REAL(ushort address, float value)
        {
            Write("REAL", address, value.ToString("R", CultureInfo.InvariantCulture));
        }

        // Copies the stored UTF-8 bytes into buffer, cut at its length, and zeroes the rest of it.
        public static void Get_STRING(ushort address, byte[] buffer)
        {
            byte[] stored = Encoding.UTF8.GetBytes(Read("STRING", address) ?? "");
            int count = Math.Min(stored.Length, buffer.Length);
            Array.Copy(stored, buffer, count);
            Array.Clear(buffer, count, buffer.Length - count);
        }

        // Null, which the forms pass for text over 255 characters, writes nothing.
        public static void Set_STRING(ushort address, byte[] value)
        {
            if (value != null)
                Write("STRING", address, Encoding.UTF8.GetString(value));
        }
    }
}
