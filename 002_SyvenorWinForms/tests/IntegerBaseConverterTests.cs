/*
 * Pins down the static IntegerBaseConverter: writing and reading integers in a radix with an
 * optional digit set, checks on digit strings, comparison by value, padding to an unsigned type's
 * width and that type's maximum. Each Fact feeds in hand-worked values and the limits at which
 * input is refused.
 */
using System;
using System.Numerics;
using Syvenor.WinForms;
using Xunit;

public class IntegerBaseConverterTests
{
    [Fact]
    public void ConvertWritesTheValueInTheRadix()
    {
        Assert.Equal("11111111", IntegerBaseConverter.Convert(255, 2));
        Assert.Equal("0", IntegerBaseConverter.Convert(0, 16));
        // 10 in radix 3 is 101; with the digit set "abc", digit 1 is b and digit 0 is a, giving
        // "bab".
        Assert.Equal("bab", IntegerBaseConverter.Convert(10, 3, "abc"));
    }

    [Fact]
    public void ParseAndTryParseReadTheDigits()
    {
        Assert.Equal(new BigInteger(26), IntegerBaseConverter.Parse("1A", 16));
        // An empty string parses to zero rather than failing.
        Assert.Equal(BigInteger.Zero, IntegerBaseConverter.Parse("", 10));
        Assert.Equal(new BigInteger(255), IntegerBaseConverter.Parse("ff", 16, CaseSensitiveParsing: false));

        BigInteger result;
        Assert.True(IntegerBaseConverter.TryParse("777", 8, out result));
        Assert.Equal(new BigInteger(511), result);
        // '8' is no octal digit, so TryParse returns false and sets the out value to zero instead
        // of throwing.
        Assert.False(IntegerBaseConverter.TryParse("8", 8, out result));
        Assert.Equal(BigInteger.Zero, result);
    }

    [Fact]
    public void NumberAndDigitSetChecks()
    {
        // Letters of both cases, '+' and '/' are accepted as digits, but '-' is not.
        Assert.True(IntegerBaseConverter.IsValidNumber("Zz+/"));
        Assert.False(IntegerBaseConverter.IsValidNumber("1-2"));
        Assert.True(IntegerBaseConverter.IsValidDigitSet("0123"));
        // A repeated character makes a digit set invalid, and case-insensitive parsing is refused
        // when two digits differ only in case.
        Assert.False(IntegerBaseConverter.IsValidDigitSet("0120"));
        Assert.True(IntegerBaseConverter.CanUseCaseInsensitiveParsingMode("0123ABC"));
        Assert.False(IntegerBaseConverter.CanUseCaseInsensitiveParsingMode("aA"));
    }

    [Fact]
    public void CompareOrdersNumbersOfAnyLength()
    {
        // A longer string is not simply greater: FF is 255 and 100 is 256, and a leading zero
        // changes nothing.
        Assert.True(IntegerBaseConverter.Compare("FF", "100") < 0);
        Assert.True(IntegerBaseConverter.Compare("1000", "FFF") > 0);
        Assert.Equal(0, IntegerBaseConverter.Compare("0A", "A"));
        // A char that is no digit throws rather than being compared.
        Assert.Throws<ArgumentOutOfRangeException>(() => IntegerBaseConverter.Compare('-', '0'));
    }

    [Fact]
    public void PaddedValueAndMaximumValue()
    {
        // Padding fills the type's width: a byte's 8 bits take 2 hex digits, and a uint's 32 bits
        // take 8.
        Assert.Equal("0A", IntegerBaseConverter.GetPaddedValue(10, 16, typeof(byte)));
        Assert.Equal("00000001", IntegerBaseConverter.GetPaddedValue(1, 16, typeof(uint)));
        Assert.Equal("FFFF", IntegerBaseConverter.MaxValue(typeof(ushort), 16));
        Assert.Equal(new BigInteger(ulong.MaxValue), IntegerBaseConverter.MaxValue(typeof(ulong)));
        // MaxValue accepts only unsigned types, so int is refused.
        Assert.Throws<ArgumentException>(() => IntegerBaseConverter.MaxValue(typeof(int)));
    }

    [Fact]
    public void RadixOutOfRangeIsRefused()
    {
        Assert.Throws<ArgumentOutOfRangeException>(() => IntegerBaseConverter.Convert(5, 1));
        // A radix larger than the digit set, 4 against three digits, is refused.
        Assert.Throws<ArgumentOutOfRangeException>(() => IntegerBaseConverter.Parse("1", 4, "012"));
    }

    [Fact]
    public void DuplicateDigitsCountOnlyWithinTheRadix()
    {
        Assert.Throws<ArgumentException>(() => IntegerBaseConverter.Parse("1", 3, "011"));
        // Only the first radix characters form the digits: radix 2 with "0100" uses "01", so the
        // later repeats pass and "10" reads as 2, while radix 3 with "011" repeats 1 inside its
        // range.
        Assert.Equal(new BigInteger(2), IntegerBaseConverter.Parse("10", 2, "0100"));
    }

    [Fact]
    public void ACharacterThatIsNoDigitIsRefused()
    {
        // '2' is no digit in radix 2.
        var e = Assert.Throws<ArgumentOutOfRangeException>(() => IntegerBaseConverter.Parse("12", 2));
        Assert.Contains("Invalid character in the input string.", e.Message);
    }

    [Fact]
    public void AValueTooBigForTheTypeIsRefused()
    {
        Assert.Equal("FF", IntegerBaseConverter.GetPaddedValue(255, 16, typeof(byte)));
        // 255 is the largest byte, so 256 fails with a message that names the value and the type.
        var e = Assert.Throws<ArgumentException>(() => IntegerBaseConverter.GetPaddedValue(256, 16, typeof(byte)));
        Assert.Contains("Value 256 is too big for System.Byte.", e.Message);
    }

    [Fact]
    public void CaseInsensitiveParsingStaysCaseSensitiveWhenDigitsWouldMerge()
    {
        // "aA" as digits: upper-casing would merge them, so "A" stays 1 and "a" stays 0.
        Assert.Equal(new BigInteger(1), IntegerBaseConverter.Parse("A", 2, "aA", false));
        // "Aa" reads as A = 1 then a = 0, so 1 * 2 + 0 = 2.
        Assert.Equal(new BigInteger(2), IntegerBaseConverter.Parse("Aa", 2, "aA", false));
    }
}
