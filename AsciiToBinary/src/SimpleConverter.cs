/*
 * Converts text to and from several reversible forms: space-separated 8-bit binary, decimal codes
 * scaled by 1024, and two-digit hex. It also reverses strings, prompts for validated input and
 * wraps text in RTF. TextToBinary pairs with BinaryToText, TTSDecoder and TTSNewDoc pair with
 * TTSEncoder, and EnHex pairs with DeHex. No state is shared, so calls can come in any order. The
 * methods that catch exceptions show the message in a box and return the text they were working
 * on.
 */
using System;
using System.Linq;
using System.Text;
using Microsoft.VisualBasic;
using System.Text.RegularExpressions;

namespace AsciiToBinary
{
    public class SimpleConverter
    {
        public SimpleConverter()
        {
        }

        public object TextToBinary(string Text)
        {
            string result;
            StringBuilder sb = new StringBuilder();
            byte b;
            int i;
            // Encoding.ASCII turns any character above 127 into '?' (63), so such characters don't
            // come back unchanged from BinaryToText.
            byte[] arrbytes = Encoding.ASCII.GetBytes(Text);
            for (i = 0; i < arrbytes.Length; i++)
            {
                b = arrbytes[i];
                // Convert.ToString drops leading zeros, so padding keeps every byte at eight
                // digits: 'A' is 65, written "1000001", padded to "01000001".
                sb.Append(Convert.ToString(b, 2).PadLeft(8, '0'));
                sb.Append(" ");
            }
            // The result ends with a space after the last byte.
            result = sb.ToString();
            return result;
        }

        public object BinaryToText(string Binary)
        {
            byte[] Bytes;
            string ResultString;
            string Result = "";
            // Removing everything but 0 and 1 discards the separating spaces, so TextToBinary's
            // output, trailing space included, can be passed straight back.
            ResultString = Regex.Replace(Binary, "[^01]", "");
            // For a digit count that is a multiple of eight this gives count/8: 16 digits give 2.0
            // - 1.0 = 1, plus 1, so two bytes.
            Bytes = new byte[(int)(Math.Round(ResultString.Length / 8.0 - 1.0) +
            1)];
            for (int i = 0; i <= Bytes.Length - 1; i += 1)
            {
                // Byte i is read as a base-2 number from digits i*8 through i*8+7.
                Bytes[i] = Convert.ToByte(ResultString.Substring(i * 8, 8), 2);
            }
            Result = Encoding.ASCII.GetString(Bytes);
            return Result;
        }

        public object TTSDecoder(string Text)
        {
            string result;
            int Temp;
            string ResultString = "";
            try
            {
                // Each character's code-page value is multiplied by 1024 and written with a
                // trailing space, so "A" gives "66560 ".
                for (int i = 0; i <= Text.Length - 1; i += 1)
                {
                    Temp = Strings.Asc(Text.Substring(i, 1)) * 1024;
                    ResultString += Temp + " ";
                }
                result = ResultString;
            }
            catch (Exception ex)
            {
                Interaction.MsgBox("I Cannot encrypt your text: \r\r" +
                ex.Message, MsgBoxStyle.OkOnly);
                result = Text;
            }
            return result;
        }

        public object TTSEncoder(string Text)
        {
            string result;
            Array txtArray = Strings.Split(Text, " ", -1,
            CompareMethod.Binary);
            int Temp;
            string ResultString = "";
            try
            {
                // Strings.Split keeps empty pieces, such as the one after the trailing space of
                // TTSDecoder output; TryParse fails on them, so they are skipped.
                foreach (string value in txtArray)
                {
                    if (!int.TryParse(value, out Temp))
                    {
                        continue;
                    }
                    // Dividing by 1024 and rounding undoes the scaling: "66560" gives 65, which
                    // Chr turns into 'A'.
                    Temp = (int)(Math.Round(Conversion.Val(value) / 1024.0));
                    ResultString += Strings.Chr(Temp);
                }
                result = ResultString;
            }
            catch (Exception ex)
            {
                Interaction.MsgBox("I cannot decrypt your text: \r\r" +
                ex.Message, MsgBoxStyle.OkOnly);
                result = Text;
            }
            return result;
        }

        public string EnHex(string Data)
        {
            string result;
            int i;
            StringBuilder SB = new StringBuilder();
            // FileSystem.Reset closes files opened through the Visual Basic FileSystem functions;
            // it runs both before and after the loop.
            FileSystem.Reset();
            try
            {
                // The Visual Basic string functions count from 1, so i runs from 1 to Len.
                for (i = 1; i <= Strings.Len(Data); i++)
                {
                    string newHex =
                    Conversion.Hex(Strings.Asc(Strings.Mid(Data, i,
                    1)));
                    // Hex writes no leading zero, so values below 16 are padded: a tab (9) becomes
                    // "09", keeping every character at two digits for DeHex.
                    if (Strings.Len(newHex) < 2)
                    {
                        newHex = "0" + newHex;
                    }
                    SB.Append(newHex);
                }
                FileSystem.Reset();
                result = SB.ToString();
            }
            catch (Exception ex)
            {
                Interaction.MsgBox("Cannot encrypt your document \r\r" +
                ex.Message, MsgBoxStyle.OkOnly);
                result = Data;
            }
            return result;
        }

        public string DeHex(string Data)
        {
            string result;
            int i;
            string dHex = "";
            FileSystem.Reset();
            try
            {
                // Null or empty input returns here inside the try, so the second Reset below is
                // not reached.
                if (Data == null || Data.Length == 0)
                {
                    return string.Empty;
                }
                // Stepping by two reads one pair per character; with an odd length the last Mid
                // returns a single digit.
                for (i = 1; i <= Strings.Len(Data); i += 2)
                {
                    // The "&H" prefix makes Val read the pair as hexadecimal, so "4A" becomes 74
                    // ('J'); Chr reads it as the code-page value that EnHex's Asc wrote.
                    dHex += Strings.Chr((int)(Math.Round(Conversion.Val("&H" +
                    Strings.Mid(Data, i, 2)))));
                }
                FileSystem.Reset();
                result = dHex;
            }
            catch (Exception ex)
            {
                Interaction.MsgBox("Cannot decrypt your document \r\r" +
                ex.Message, MsgBoxStyle.OkOnly);
                result = Data;
            }
            return result;
        }

        /// <summary>
        /// Reverses the character order, so applying it twice gives back the input.
        /// </summary>
        public object TTSFormat(string Text)
        {
            return Strings.StrReverse(Text);
        }

        public object TTSInput(string message, string title, string myValue,
        string defaultValue, int MinLength, int position, string errorMsG,
        bool CheckMinLenght)
        {
            bool GoodPass = false;
            // The box opens at position for both X and Y, and the incoming myValue is replaced by
            // what was typed; InputBox gives "" on Cancel, so Cancel counts as empty.
            myValue = Interaction.InputBox(message, title, defaultValue, position, position);
            if (!CheckMinLenght)
            {
                if (myValue == "")
                {
                    Interaction.MsgBox(errorMsG + "\r\r",
                    MsgBoxStyle.Exclamation);
                    GoodPass = false;
                }
                else
                {
                    GoodPass = true;
                }
            }
            else
            {
                // With the length check on, empty and too-short values get the same message;
                // MinLength 5 rejects "abcd".
                if (myValue == "")
                {
                    Interaction.MsgBox(errorMsG + " must at least contain " + MinLength +
                    " charachters.\r\r" + title,
                    MsgBoxStyle.Exclamation);
                    GoodPass = false;
                }
                else if (Strings.Len(myValue) < MinLength)
                {
                    Interaction.MsgBox(errorMsG + " must at least contain " + MinLength +
                    " charachters.\r\r" + title,
                    MsgBoxStyle.Exclamation);
                    GoodPass = false;
                }
                else
                {
                    GoodPass = true;
                }
            }
            // A rejected value comes back as "", the same as Cancel, so callers can only test for
            // an empty string.
            if (GoodPass)
            {
                return myValue;
            }
            else
            {
                myValue = "";
                return myValue;
            }
        }

        public object TTSNewDoc()
        {
            string result;
            // This uses the same scaling as TTSDecoder on a fixed word, so 's' (115) becomes
            // "117760 " and TTSEncoder turns the whole output back into "signature".
            string Text = "signature";
            int Temp;
            string ResultString = "";
            try
            {
                for (int i = 0; i <= Text.Length - 1; i += 1)
                {
                    Temp = Strings.Asc(Text.Substring(i, 1)) * 1024;
                    ResultString += Temp + " ";
                }
                result = ResultString;
            }
            catch (Exception ex)
            {
                Interaction.MsgBox("I Cannot encrypt your text: \r\r" +
                ex.Message, MsgBoxStyle.OkOnly);
                result = Text;
            }
            return result;
        }

        public object InsertHiddenRTF(string Text, string hiddenText)
        {
            // The \v group marks hiddenText as hidden and \protect marks it protected; Text follows
            // the group, visible inside the document. Both are inserted as is, so braces or
            // backslashes in them become RTF control text.
            string result = "{\\rtf1\\ansi {\\v\\protect " + hiddenText +
            "\\protect0\\v0}" + Text + "}";
            return result;
        }
    }
}
