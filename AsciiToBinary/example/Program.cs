/*
 * Runs each SimpleConverter conversion on one text and prints each result beside the call that
 * turns it back. The text is the command-line arguments joined with single spaces. With no
 * arguments, it is the value TTSInput returns, and an empty text ends the program before anything
 * is printed. TTSNewDoc takes no text, and its result becomes the hidden part passed to
 * InsertHiddenRTF.
 */
using System;

namespace AsciiToBinary.Example
{
    /// <summary>
    /// Prints what each SimpleConverter call makes of a text, and the way back.
    /// </summary>
    internal static class Program
    {
        private static void Main(string[] args)
        {
            SimpleConverter converter = new SimpleConverter();
            string text = args.Length > 0 ? string.Join(" ", args) :
                (string)converter.TTSInput("Text to convert:", "AsciiToBinary example", "", "", 1, 100,
                "The text", true);
            if (text == "")
            {
                return;
            }

            // Each forward result is kept in a variable so that the matching reverse call can take
            // it as its input.
            string binary = (string)converter.TextToBinary(text);
            Console.WriteLine("TextToBinary:    " + binary);
            Console.WriteLine("BinaryToText:    " + converter.BinaryToText(binary));
            string codes = (string)converter.TTSDecoder(text);
            Console.WriteLine("TTSDecoder:      " + codes);
            Console.WriteLine("TTSEncoder:      " + converter.TTSEncoder(codes));
            string hex = converter.EnHex(text);
            Console.WriteLine("EnHex:           " + hex);
            Console.WriteLine("DeHex:           " + converter.DeHex(hex));
            Console.WriteLine("TTSFormat:       " + converter.TTSFormat(text));
            string signature = (string)converter.TTSNewDoc();
            Console.WriteLine("TTSNewDoc:       " + signature);
            Console.WriteLine("InsertHiddenRTF: " + converter.InsertHiddenRTF(text, signature));
        }
    }
}
