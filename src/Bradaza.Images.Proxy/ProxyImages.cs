/*
 * Provides string helpers that flip each character's low byte or turn Base64 into UTF-16 text. In
 * Imgs, it also holds one shared instance of each of seven image groups, all created together on
 * first use.
 */
using System;
using System.Text;
using Bradaza.Images.Proxy;


class StringUtils
{
    internal static void ApplyFlag(bool flag)
    {
    }
    /// <summary>
    /// Each character is cut to its low byte and subtracted from 255, so 'A' (65) becomes 190;
    /// applying it twice restores text whose characters are all below 256.
    /// </summary>
    internal static string InvertChars(string text)
    {
        string result = "";
        for (int index = 0; index < text.Length; index++)
        { result = result + (char)(255 - (byte)text[index]); }
        return result;
    }
    internal static string DecodeBase64(string text)
    {
        byte[] bytes = Convert.FromBase64String(text);
        // The bytes are read as UTF-16 little-endian, two per character; malformed Base64 makes
        // FromBase64String throw a FormatException first.
        string result = Encoding.Unicode.GetString(bytes, 0, bytes.Length);
        return result;
    }
    internal static int GetZero()
    {
        return 0;
    }
    internal static object GetNull() { return null; }
    internal static void DoNothing() { }
}

namespace Bradaza.Images.Proxy
{
    public static class Imgs
    {
        public static Argomenti Argomenti;
        public static Aspetti Aspetti;
        public static CaseO Case;
        public static Pianeti Pianeti;
        public static Power Power;
        public static Segni Segni;
        public static Varie Varie;
        static Imgs()
        {
            Argomenti = new Argomenti();
            Aspetti = new Aspetti();
            Case = new CaseO();
            Pianeti = new Pianeti();
            Power = new Power();
            Segni = new Segni();
            Varie = new Varie();
        }
    }
}
