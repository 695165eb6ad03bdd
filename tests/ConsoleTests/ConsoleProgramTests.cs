/*
 * Captures everything each console program's Main writes to standard output and checks it against
 * the exact expected text, line endings included.
 */
using System;
using System.IO;
using Xunit;

public class ConsoleProgramTests
{
    static string Run(Action main)
    {
        var original = Console.Out;
        var output = new StringWriter();
        Console.SetOut(output);
        // The finally puts the real console back even when Main throws, so later tests don't write
        // into this test's buffer.
        try { main(); } finally { Console.SetOut(original); }
        return output.ToString();
    }

    [Fact]
    public void TestePrintsName() => Assert.Equal("fulano\n", Run(Teste.Main));

    [Fact]
    public void Program6PrintsItsFourteenLines() =>
        Assert.Equal("aah\n5\n1\n10\n11\n32\n1\n24\n0\n1\n1\n0\n1\n1\n", Run(program6.Main));

    [Fact]
    public void Program7PrintsItsSevenLines() =>
        Assert.Equal("0123456789fh\n6\ntrue\nfalse\ntrue\n4\n-1\n", Run(program7.Main));

    [Fact]
    public void Teste3PrintsTwentyFourWithNoLineEnd() => Assert.Equal("24", Run(Teste3.Main));
}
