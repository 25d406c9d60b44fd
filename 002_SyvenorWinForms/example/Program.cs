/*
 * A command-line converter that reads NUMBER in RADIX as a BigInteger and prints it in
 * TARGET_RADIX; exit code 2 means a wrong argument count and 1 a refused input.
 */
using System;
using Syvenor.WinForms;

// Example: converts a number between radixes, e.g. "FF 16 2" prints 11111111.
static class Program
{
    static int Main(string[] args)
    {
        if (args.Length != 3)
        {
            Console.Error.WriteLine("usage: Example.exe NUMBER RADIX TARGET_RADIX");
            return 2;
        }
        try
        {
            // Radixes and digits out of range throw ArgumentOutOfRangeException, which is an
            // ArgumentException, so they exit with 1.
            var value = IntegerBaseConverter.Parse(args[0], int.Parse(args[1]));
            Console.WriteLine(IntegerBaseConverter.Convert(value, int.Parse(args[2])));
            return 0;
        }
        catch (ArgumentException e)
        {
            Console.Error.WriteLine(e.Message);
            return 1;
        }
    }
}
