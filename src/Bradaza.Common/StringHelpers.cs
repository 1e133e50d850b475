/// <summary>
/// FromBase64Unicode decodes Base64 into bytes read as UTF-16 text. InvertChars maps each character
/// to 255 minus its low byte. The other helpers return constants or do nothing.
/// </summary>
internal class StringHelpers
{
	internal static void SetFlag(bool value)
	{
	}

	internal static string InvertChars(string text)
	{
		string result = "";
		for (int i = 0; i < text.Length; i++)
		{
			result = string.Concat(result, (char)(255 - (byte)text[i]));
		}
		return result;
	}

	internal static string FromBase64Unicode(string text)
	{
		byte[] bytes = System.Convert.FromBase64String(text);
		return System.Text.Encoding.Unicode.GetString(bytes, 0, bytes.Length);
	}

	internal static int GetDefaultInt()
	{
		return 0;
	}

	internal static object GetNullObject()
	{
		return null;
	}

	internal static void DoNothing()
	{
	}
}
