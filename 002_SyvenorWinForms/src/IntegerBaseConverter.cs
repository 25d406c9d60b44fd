/*
 * Converts integers between BigInteger and strings written in any radix from 2 up to the length of
 * a digit set, where a character's position in the set is its digit value. Convert builds the
 * string by repeated division, and Parse goes the other way by summing digit values times powers
 * of the radix. GetPaddedValue combines Convert, MaxValue and the string Compare to left-pad a
 * value to the width of a type's maximum. Compare treats the set's first character as zero when
 * padding.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Numerics;

namespace Syvenor.WinForms
{
    public static class IntegerBaseConverter
    {
        #region API
        private const string m_DefaultDigitSet = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz+/";
        public static string DefaultDigitsSet { get { return m_DefaultDigitSet; } }

        /// <summary>
        /// Divides repeatedly and prepends each remainder's digit, e.g. 10 in radix 2: remainders
        /// 0,1,0,1 give "1010". The do-while emits "0" for zero.
        /// </summary>
        public static string Convert(BigInteger value, int radix, string digits = m_DefaultDigitSet)
        {
            if (radix > digits.Length || radix < 2) throw new ArgumentOutOfRangeException("radix", radix, String.Format("Radix has to be within range <2, {0}>;", digits.Length));
            StringBuilder res = new StringBuilder();

            do
            {
                BigInteger rem;
                value = BigInteger.DivRem(value, radix, out rem);

                res.Insert(0, digits[(int)rem]);
            } while (value > 0);
            return res.ToString();
        }

        /// <summary>
        /// Checks membership in the whole set, not limited to any radix, so a digit valid only in
        /// higher radixes passes; an empty string returns true.
        /// </summary>
        public static bool IsValidNumber(string number, string digits = m_DefaultDigitSet)
        {
            foreach (var c in number)
            {
                if (digits.IndexOf(c) < 0)
                    return false;
            }

            return true;
        }

        /// <summary>
        /// True only when uppercasing merges no characters, so the distinct uppercase count equals
        /// the length; a set that already has duplicates also fails.
        /// </summary>
        public static bool CanUseCaseInsensitiveParsingMode(string digits)
        {
            return new HashSet<char>(digits.ToUpper()).Count == digits.Length;
        }

        public static bool IsValidDigitSet(string digits)
        {
            HashSet<char> hs = new HashSet<char>();

            foreach (char c in digits)
            {
                if (!hs.Add(c))
                    return false;
            }

            return true;
        }

        /// <summary>
        /// Any exception from Parse, including bad radix or digit set, yields false with a zero
        /// result.
        /// </summary>
        public static bool TryParse(string value, int radix, out BigInteger result, string digits = m_DefaultDigitSet, bool CaseSensitiveParsing = true)
        {
            try
            {
                result = Parse(value, radix, digits, CaseSensitiveParsing);
                return true;
            }
            catch
            {
                result = BigInteger.Zero;
                return false;
            }
        }

        public static BigInteger Parse(string value, int radix, string digits = m_DefaultDigitSet, bool CaseSensitiveParsing = true)
        {
            if (radix > digits.Length || radix < 2) throw new ArgumentOutOfRangeException("radix", radix, String.Format("Radix has to be within range <2, {0}>;", digits.Length));

            // Trimming the set to the radix makes later characters invalid and limits the
            // duplicate check to digits actually in use.
            digits = digits.Substring(0, radix);
            if (!IsValidDigitSet(digits)) throw new ArgumentException("Invalid digit set; digit set cannot contain duplicate characters.", "digits");

            // If case folding would merge digits, case-insensitive parsing is silently skipped and
            // matching stays case-sensitive.
            if (!CaseSensitiveParsing && CanUseCaseInsensitiveParsingMode(digits))
            {
                value = value.ToUpper();
                digits = digits.ToUpper();
            }

            // An empty input parses as zero.
            if (value == "")
                value = digits[0].ToString();

            BigInteger ratio = 1;
            BigInteger rtn = 0;

            // Walks from the least significant digit while ratio grows by the radix, e.g. "1A" in
            // radix 16 gives 10·1 + 1·16 = 26.
            for (int i = value.Length - 1; i >= 0; i--)
            {
                int num = digits.IndexOf(value[i]);

                if (num >= radix || num < 0)
                    throw new ArgumentOutOfRangeException("Value", value[i], "Invalid character in the input string.");

                rtn += num * ratio;
                ratio = radix * ratio;
            }

            return rtn;
        }

        /// <summary>
        /// Left-pads the shorter string with the first digit, then returns the first nonzero digit
        /// difference, whose sign orders the numbers, e.g. "F" vs "10" becomes "0F" vs "10".
        /// </summary>
        public static int Compare(string numberA, string numberB, string Digits = m_DefaultDigitSet)
        {
            int diff = numberA.Length - numberB.Length;

            if (diff > 0)
                numberB = new string(Digits[0], diff) + numberB;
            else if (diff < 0)
                numberA = new string(Digits[0], -diff) + numberA;

            for (int i = 0; i < numberA.Length; i++)
            {
                int comparisonResult = Compare(numberA[i], numberB[i], Digits);
                if (comparisonResult != 0)
                    return comparisonResult;
            }

            return 0;
        }

        /// <summary>
        /// Returns the difference of set positions, not just -1, 0 or 1; characters outside the set
        /// throw.
        /// </summary>
        public static int Compare(char digitA, char digitB, string digits = m_DefaultDigitSet)
        {
            int digitANumber = digits.IndexOf(digitA);
            if (digitANumber < 0)
                throw new ArgumentOutOfRangeException("digitA", digitA, "Invalid character.");

            int digitBNumber = digits.IndexOf(digitB);
            if (digitBNumber < 0)
                throw new ArgumentOutOfRangeException("digitB", digitB, "Invalid character.");

            return digitANumber - digitBNumber;
        }

        /// <summary>
        /// Pads to the width of the type's maximum, e.g. 10 as byte in radix 16: max "FF", value
        /// "A", result "0A". Values above the maximum throw.
        /// </summary>
        public static string GetPaddedValue(BigInteger value, int radix, Type type, string digits = m_DefaultDigitSet)
        {
            var valueString = Convert(value, radix, digits);
            var maxValueString = MaxValue(type, radix, digits);
            int valueRelativeToMax = Compare(valueString, maxValueString, digits);

            if (valueRelativeToMax > 0)
                throw new ArgumentException(string.Format("Value {0} is too big for {1}.", value, type), "Value");

            int maxLength = maxValueString.Length;
            int diff = maxLength - valueString.Length;

            if (diff > 0)
                valueString = new string(digits[0], diff) + valueString;
            else if (diff < 0)
                throw new Exception("Unexpected error: Error getting padded value.");

            return valueString;
        }

        public static string MaxValue(Type type, int radix, string digits = m_DefaultDigitSet)
        {
            var maxValue = MaxValue(type);

            return Convert(maxValue, radix, digits);
        }

        /// <summary>
        /// Only unsigned fixed-size types and BigInteger are accepted. BigInteger is capped at
        /// 10^100, and any other type throws.
        /// </summary>
        public static BigInteger MaxValue(Type type)
        {
            if (type == typeof(byte)) return byte.MaxValue;  //255;
            else if (type == typeof(UInt16)) return UInt16.MaxValue;  //65535;
            else if (type == typeof(UInt32)) return UInt32.MaxValue;  //4294967295;
            else if (type == typeof(UInt64)) return UInt64.MaxValue;  //18446744073709551615;
            else if (type == typeof(BigInteger)) return BigInteger.Parse("1" + (new string('0', 100))); //1.0E100;
            else
                throw new ArgumentException("Invalid argument.", "type");
        }
        #endregion
    }
}
