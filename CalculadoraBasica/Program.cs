/*
 * Reads two numbers and a menu choice from the console, calls the matching method on one shared
 * Calculadora instance and prints its result, looping while the user enters 1; malformed or
 * too-large input also restarts the loop.
 */
using System;

namespace CalculadoraBasica
{
    class Program
    {
        static void Main(string[] args)
        {
            Calculadora cl = new Calculadora();
            int reintentar = 0;
            do
            {
                try
                {
                    Console.Write("Digite el primer número: ");
                    // Parsing uses the current culture's decimal separator; non-numeric text
                    // throws FormatException, handled by the catch below.
                    double a = double.Parse(Console.ReadLine());
                    Console.Write("Digite el segundo número: ");
                    double b = double.Parse(Console.ReadLine());
                    Console.WriteLine($"Suma [1]\nResta[2]\nMultiplicacion[3]\nDivision[4]");
                    Console.Write("\nDigite la funcion que desea realizar: ");
                    int opc = int.Parse(Console.ReadLine());
                    switch (opc)
                    {
                        case 1:
                            Console.WriteLine($"{cl.Suma(a, b)}");
                            break;
                        case 2:
                            Console.WriteLine($"{cl.Resta(a, b)}");
                            break;
                        case 3:
                            Console.WriteLine($"{cl.Multiplicacion(a, b)}");
                            break;
                        case 4:
                            Console.WriteLine($"{cl.Division(a, b)}");
                            break;
                        default:
                            Console.WriteLine("Opción no válida.");
                            break;
                    }
                    Console.WriteLine("Para reintentar digite 1\n Para finaliza cualquier otro número.");
                    // Any integer other than 1 ends the loop; non-numeric text here also lands in
                    // the catch, which forces another round.
                    reintentar = int.Parse(Console.ReadLine());
                }
                catch (Exception e) when (e is FormatException || e is OverflowException)
                {
                    Console.WriteLine("Error. Solo se permiten número.");
                    // Setting 1 means a parse error always restarts from the first prompt,
                    // discarding numbers already entered.
                    reintentar = 1;
                }
                
            }
            while (reintentar == 1);
            // Keeps the console open until a key is pressed.
            Console.ReadKey();
        }
    }
}
