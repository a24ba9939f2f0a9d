/*
 * Declares an empty class with only a parameterless constructor.
 */
namespace Factura
{
    public class EnviarCorreo
    {
        public EnviarCorreo()
        {
        }
    }
}
