using System;
namespace Converter
{
	/// <summary>
	/// Names are swapped relative to behaviour: TextToHex decodes hex digits into characters, and
	/// HexToText encodes characters as hex codes.
	/// </summary>
	public class Converter
	{
		public static string TextToHex(string text)
		{
			string hex = string.Empty;
			text = text.Replace(" ", "");
			text = text.Replace("\n\t", "");
			text = text.Trim();
			int limit = text.Length;
			for (int i = 0; (i < limit); i += 2)
			{
				// Odd-length input throws here, since Substring needs two characters at the last
				// index.
				string join = text.Substring(i, 2);
				int value = Convert.ToInt32(join, 16);
				char letter = (char)value;
				hex = (hex + letter.ToString());
			}
			return hex;
		}

		public static string HexToText(string Hex)
		{
			string text = string.Empty;
			int limit = Hex.Length;
			for (int i = 0; (i < limit); i++)
			{
				string join = Hex.Substring(i, 1);
				char letter = join.ToCharArray(0, 1)[0];
				// Codes are lowercase and padded to two digits, so '\n' gives "0a", not "a".
				string value = Convert.ToString((int)letter, 16).PadLeft(2, '0');
				text = (text + value + " ");
			}
			return text;
		}
	}
}
