/*
 * Splits a price that already includes ITBIS into base, discount, tax and total, each rounded to
 * two decimals. The discounted gross is fixed first. The base comes from the undiscounted gross
 * and is then discounted. The tax is whatever remains between the two, so base after discount plus
 * ITBIS always equals the total.
 */
using System;

namespace Factura
{
    public class ResultadoCalculoFiscal
    {
        public decimal PrecioOriginal { get; set; }
        public decimal PrecioBase { get; set; }          
        public decimal MontoDescuento { get; set; }
        public decimal BaseLuegoDescuento { get; set; }
        public decimal MontoITBIS { get; set; }
        public decimal TotalFinal { get; set; }
    }

    public static class CalculadoraFiscal
    {
        public static ResultadoCalculoFiscal Calcular(
            decimal precioConITBIS,
            decimal tasaITBIS,
            decimal porcentajeDescuento)
        {
            // 🔹 Función interna para redondeo dominicano oficial
            decimal R2(decimal valor)
            {
                // Midpoints round away from zero, so 2.345 becomes 2.35, where the default
                // banker's rounding would give 2.34.
                return Math.Round(valor, 2, MidpointRounding.AwayFromZero);
            }

            // 1️⃣ Aplicar descuento sobre precio CON ITBIS
            decimal precioConITBISDesc =
                R2(precioConITBIS - (precioConITBIS * (porcentajeDescuento / 100)));

            // 2️⃣ Calcular subtotal sin ITBIS (base gravable)
            decimal divisorITBIS = 1 + (tasaITBIS / 100);

            // The base is taken from the original gross, not the discounted one. With 118, rate 18
            // and discount 10: base is 118 / 1.18 = 100.00, discount 10.00, base after discount
            // 90.00, discounted gross 106.20, and ITBIS 106.20 - 90.00 = 16.20.
            decimal basePrecio =
                R2(precioConITBIS / divisorITBIS);

            // 3️⃣ Calcular descuento en la base
            decimal montoDescuento =
                R2(basePrecio * (porcentajeDescuento / 100));

            decimal baseLuegoDescuento =
                R2(basePrecio - montoDescuento);

            // 4️⃣ Calcular ITBIS (diferencia controlada)
            decimal itbis =
                R2(precioConITBISDesc - baseLuegoDescuento);

            // 5️⃣ Total final
            decimal totalFinal =
                R2(precioConITBISDesc);

            return new ResultadoCalculoFiscal
            {
                PrecioOriginal = R2(precioConITBIS),
                PrecioBase = basePrecio,
                MontoDescuento = montoDescuento,
                BaseLuegoDescuento = baseLuegoDescuento,
                MontoITBIS = itbis,
                TotalFinal = totalFinal
            };
        }
    }
}
