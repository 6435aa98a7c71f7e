/*
 * Checks that hex pairs decode to characters, and that encoding then decoding returns the original
 * text.
 */
using Xunit;

namespace Converter.Tests
{
    public class ConverterTests
    {
        [Fact]
        public void HexToTextDecodesHexPairsIntoCharacters()
        {
            Assert.Equal("Sig1", Converter.HexToText("53 69 67 31"));
        }

        [Fact]
        public void TextToHexEncodesCharactersAsLowercaseCodes()
        {
            Assert.Equal("53 69 0a 67 ", Converter.TextToHex("Si\ng"));
            // This passes because each space in the text is encoded as "20", so removing the
            // separators before decoding does not lose it.
            Assert.Equal(" a b\n", Converter.HexToText(Converter.TextToHex(" a b\n")));
        }
    }
}
