/*
 * Tests drive a Form1 window through its text boxes and buttons and check what lands in the result
 * box. The exit test instead starts the assembly under mono as a separate process, so ending that
 * program does not end the test runner. It then uses xdotool to find a visible window by name and
 * click it, and checks that the process has ended.
 */
using System.Diagnostics;
using System.Linq;
using System.Text;
using System.Threading;
using Xunit;

namespace WindowsApplication1.Tests;

public class Form1Tests
{
    [Fact]
    public void OperationButtonsPutTheResultOfBothNumbersInTheResultBox()
    {
        using var form = new Form1();
        form.Show();
        form.Txtnum1.Text = "12";
        form.Txtnum2.Text = "4";
        // With 12 and 4 the buttons give 12+4=16, 12-4=8, 12*4=48 and 12/4=3, in that order.
        form.Butsum.PerformClick();
        Assert.Equal("16", form.Txtresult.Text);
        form.Butmines.PerformClick();
        Assert.Equal("8", form.Txtresult.Text);
        form.Butpro.PerformClick();
        Assert.Equal("48", form.Txtresult.Text);
        form.Butdev.PerformClick();
        Assert.Equal("3", form.Txtresult.Text);
    }

    [Fact]
    public void TextIsReadLikeValSoANonNumberCountsAsZero()
    {
        using var form = new Form1();
        form.Show();
        // "7 apples" reads as its leading 7 and "none" as 0, so the sum is 7.
        form.Txtnum1.Text = "7 apples";
        form.Txtnum2.Text = "none";
        form.Butsum.PerformClick();
        Assert.Equal("7", form.Txtresult.Text);
    }

    [Fact]
    public void NewClearsTheThreeBoxes()
    {
        using var form = new Form1();
        form.Show();
        form.Txtnum1.Text = "1";
        form.Txtnum2.Text = "2";
        form.Butsum.PerformClick();
        form.Butnew.PerformClick();
        Assert.Equal(new[] { "", "", "" }, new[] { form.Txtnum1.Text, form.Txtnum2.Text, form.Txtresult.Text });
    }

    [Fact]
    public void ExitEndsTheWholeProgram()
    {
        // The assembly path is wrapped in quotes so that a path with spaces stays one argument to
        // mono.
        using var program = Process.Start(new ProcessStartInfo("mono", '"' + typeof(Form1).Assembly.Location + '"') { UseShellExecute = false });
        try
        {
            // The window may show before it takes clicks, so the click is repeated until the program ends.
            for (var tries = 0; tries < 40 && !program.WaitForExit(500); tries++)
            {
                // An empty name pattern lists every visible window id, one per line, and each id
                // is then asked for its name; FirstOrDefault gives null until that window exists.
                var exit = Xdotool("search --onlyvisible --name \"\"").Split('\n').FirstOrDefault(window => Xdotool("getwindowname " + window) == "خروج");
                if (exit is not null)
                {
                    Xdotool($"mousemove --window {exit} 5 5 click 1");
                }
            }

            Assert.True(program.HasExited);
        }
        finally
        {
            // Killing the program stops a window that never closed from outliving the test.
            if (!program.HasExited)
            {
                program.Kill();
            }
        }
    }

    private static string Xdotool(string arguments)
    {
        using var xdotool = Process.Start(new ProcessStartInfo("xdotool", arguments) { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true, StandardOutputEncoding = Encoding.UTF8 });
        // Output is read to the end before waiting, so a full pipe cannot block xdotool; trimming
        // drops the trailing newline before names are compared.
        var output = xdotool.StandardOutput.ReadToEnd().Trim();
        xdotool.WaitForExit();
        return output;
    }
}
