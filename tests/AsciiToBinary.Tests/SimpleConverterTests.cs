/*
 * Pins down SimpleConverter's output formats with xUnit facts, mostly as round trips: each
 * conversion is checked against a literal and then fed to its reverse, which must give the input
 * back. Further facts cover how the reverse calls treat stray, short or empty input, and what the
 * signature and RTF helpers return.
 */
using System;
using Xunit;

namespace AsciiToBinary.Tests
{
    public class SimpleConverterTests
    {
        private readonly SimpleConverter converter = new SimpleConverter();

        [Fact]
        public void TextToBinaryAndBack()
        {
            object binary = converter.TextToBinary("Hi!");
            Assert.Equal("01001000 01101001 00100001 ", binary);
            Assert.Equal("Hi!", converter.BinaryToText((string)binary));
        }

        [Fact]
        public void TTSDecoderAndTTSEncoderAndBack()
        {
            object codes = converter.TTSDecoder("AB");
            // Each character becomes its code times 1024 followed by a space: 'A' is 65, and 65 ×
            // 1024 = 66560.
            Assert.Equal("66560 67584 ", codes);
            Assert.Equal("AB", converter.TTSEncoder((string)codes));
        }

        [Fact]
        public void EnHexAndDeHexAndBack()
        {
            string hex = converter.EnHex("J\n");
            // Each character becomes one uppercase two-digit hex pair: 'J' is 0x4A and newline is
            // 0x0A.
            Assert.Equal("4A0A", hex);
            Assert.Equal("J\n", converter.DeHex(hex));
            Assert.Equal("5€ café", converter.DeHex(converter.EnHex("5€ café")));
        }

        [Fact]
        public void BinaryToTextReadsOnlyZerosAndOnesInGroupsOfEight()
        {
            Assert.Equal("AB", converter.BinaryToText("0100 0001-x01000010\r\n"));
            // Seven bits do not make a full group of eight, so the call throws.
            Assert.Throws<ArgumentOutOfRangeException>(() => converter.BinaryToText("0100000"));
        }

        [Fact]
        public void TTSEncoderSkipsWhatIsNotAnIntegerAndRoundsToTheNearestCode()
        {
            // Tokens that are not integers are skipped. 66900 / 1024 ≈ 65.3 rounds to 65 ('A'),
            // and 67500 / 1024 ≈ 65.9 rounds to 66 ('B').
            Assert.Equal("AB", converter.TTSEncoder("66900  abc 1.5 67500"));
        }

        [Fact]
        public void DeHexOfNothingIsEmpty()
        {
            Assert.Equal("", converter.DeHex(""));
            Assert.Equal("", converter.DeHex(null));
        }

        [Fact]
        public void TTSNewDocIsSignatureByTheTimes1024Rule()
        {
            Assert.Equal(converter.TTSDecoder("signature"), converter.TTSNewDoc());
            Assert.Equal("signature", converter.TTSEncoder((string)converter.TTSNewDoc()));
        }

        [Fact]
        public void TTSFormatReversesAndInsertHiddenRTFHidesTheTextBeforeIt()
        {
            Assert.Equal("cba", converter.TTSFormat("abc"));
            Assert.Equal("{\\rtf1\\ansi {\\v\\protect secret\\protect0\\v0}text}", converter.InsertHiddenRTF("text", "secret"));
        }
    }
}
