/*
 * Converts between text and space-separated hex, two digits per character; TextToHex's output,
 * trailing space included, feeds back into HexToText, which strips spaces before reading pairs.
 */
using System;
namespace Converter
{
	public class Converter
	{
		public static string HexToText(string hex)
		{
			string text = string.Empty;
			hex = hex.Replace(" ", "");
			hex = hex.Replace("\n\t", "");
			hex = hex.Trim();
			int limit = hex.Length;
			for (int i = 0; (i < limit); i += 2)
			{
				// An odd count of remaining digits makes Substring throw on the last pair.
				string pair = hex.Substring(i, 2);
				int value = Convert.ToInt32(pair, 16);
				char letter = (char)value;
				text = (text + letter.ToString());
			}
			return text;
		}

		public static string TextToHex(string text)
		{
			string hex = string.Empty;
			int limit = text.Length;
			for (int i = 0; (i < limit); i++)
			{
				char letter = text[i];
				// Codes are lowercase and padded to two digits, so '\n' gives "0a", not "a".
				string value = Convert.ToString((int)letter, 16).PadLeft(2, '0');
				hex = (hex + value + " ");
			}
			return hex;
		}
	}
}
