/*
 * Tests the calculator in two ways: three facts start the built console program through Run, send
 * it newline-separated answers and search its printed text, while the last fact calls Calculadora
 * directly.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Text;
using Xunit;

namespace CalculadoraBasica.Tests
{
    public class ProgramTests
    {
        // Runs the built console program with the given answers and returns what it printed.
        static string Run(string input)
        {
            var info = new ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CalculadoraBasica.exe"))
            {
                UseShellExecute = false,
                RedirectStandardInput = true,
                RedirectStandardOutput = true,
                StandardOutputEncoding = Encoding.UTF8
            };
            // Mono writes the console in the charset that LANG names; ask for the UTF-8 read above.
            info.EnvironmentVariables["LANG"] = "C.UTF-8";
            using (var p = Process.Start(info))
            {
                p.StandardInput.Write(input);
                // Closing input ends the scripted answers, so the program sees end of input
                // instead of waiting for more.
                p.StandardInput.Close();
                // Reading all output before waiting keeps the child from blocking on a full output
                // pipe.
                string output = p.StandardOutput.ReadToEnd();
                // Fails the test if the program has not exited within 30 seconds.
                Assert.True(p.WaitForExit(30000));
                return output;
            }
        }

        static int Count(string text, string part)
        {
            // Splitting "aXbXc" on "X" gives three pieces, so Count returns two matches.
            return text.Split(new[] { part }, StringSplitOptions.None).Length - 1;
        }

        [Fact]
        public void Computes_the_chosen_operation()
        {
            Assert.Contains("realizar: 9\n", Run("6\n3\n1\n0\n"));
        }

        [Fact]
        public void No_number_asks_again_from_the_first_number()
        {
            // "seis" and the empty line are both rejected, so the error plus first-number prompt
            // appears twice before 6, 3 and option 4 print 2.
            string output = Run("seis\n\n6\n3\n4\n0\n");
            Assert.Equal(2, Count(output, "Error. Solo se permiten número.\nDigite el primer número: "));
            Assert.Contains("realizar: 2\n", output);
        }

        [Fact]
        public void Invalid_option_then_retry_or_finish()
        {
            // After the invalid option 5, answering 1 starts a second round, as the two
            // first-number prompts show.
            string output = Run("6\n3\n5\n1\n6\n3\n2\n7\n");
            Assert.Contains("realizar: Opción no válida.\n", output);
            Assert.Contains("realizar: 3\n", output);
            Assert.Equal(2, Count(output, "Digite el primer número: "));
        }

        [Fact]
        public void Calculadora_operations()
        {
            var cl = new Calculadora();
            Assert.Equal(9, cl.Suma(6, 3));
            Assert.Equal(3, cl.Resta(6, 3));
            Assert.Equal(18, cl.Multiplicacion(6, 3));
            // Exact equality holds because 7.5 and 2.5 are exactly representable as doubles.
            Assert.Equal(3, cl.Division(7.5, 2.5));
            Assert.Equal(double.PositiveInfinity, cl.Division(5, 0));
        }
    }
}
