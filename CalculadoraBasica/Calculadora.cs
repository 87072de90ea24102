/*
 * Wraps the four basic arithmetic operations on double values, each returning its two arguments
 * combined by one operator.
 */
namespace CalculadoraBasica
{
    class Calculadora
    {
        public double Suma(double a, double b)
        {
            return a + b;
        }

        public double Resta(double a, double b)
        {
            // Order matters: Resta(6, 3) is 3, while Resta(3, 6) is -3.
            return a - b;
        }

        public double Multiplicacion(double a, double b)
        {
            return a * b;
        }

        // Double division, as in Form1: 5 / 0 gives Infinity.
        public double Division(double a, double b)
        {
            return a / b;
        }
    }
}
