using Xunit;

namespace Converter.Tests
{
    public class ConverterTests
    {
        [Fact]
        public void TextToHexDecodesHexPairsIntoCharacters()
        {
            Assert.Equal("Sig1", Converter.TextToHex("53 69 67 31"));
        }

        [Fact]
        public void HexToTextEncodesCharactersAsLowercaseCodes()
        {
            Assert.Equal("53 69 0a 67 ", Converter.HexToText("Si\ng"));
            Assert.Equal(" a b\n", Converter.TextToHex(Converter.HexToText(" a b\n")));
        }
    }
}
