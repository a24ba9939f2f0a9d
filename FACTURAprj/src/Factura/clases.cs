/*
 * Plain data classes for an invoice: a header with issuer, customer and payment details, its line
 * items and its totals. They hold values only and compute no total from Items, so the code that
 * fills them must keep the header and line amounts consistent.
 */
using System;
using System.Collections.Generic;


namespace Factura
{
    public class xFactura
    {
        public string ENCF { get; set; }
        public string TipoeCF { get; set; }
        public DateTime Fecha { get; set; }
        public Emisor Emisor { get; set; }
        public xCliente Cliente { get; set; }
        public List<DetalleItem> Items { get; set; }
        public decimal TotalExento { get; set; }
        public decimal TotalGravado { get; set; }
        public decimal SubTotal { get; set; }
        public decimal ITBIS { get; set; }
        public decimal Descuento { get; set; }
        public decimal Total { get; set; }
        public string FormaPago { get; set; }
        public string Vendedor { get; set; }
    }

    public class Emisor
    {
        public string RNC { get; set; }
        public string Nombre { get; set; }
        public string Direccion { get; set; }
        public string Telefono { get; set; }
    }

    public class xCliente
    {
        public string RNC { get; set; }
        public string Nombre { get; set; }
        public int TipoCliente { get; set; }
    }
    /// <summary>
    /// One invoice line; ITBIS and Total are stored as given, and nothing here derives them from
    /// Cantidad, Precio, TasaITBIS or Descuento.
    /// </summary>
    public class DetalleItem
    {
        public int Linea { get; set; }
        public string Codigo { get; set; }
        public string Nombre { get; set; }
        public decimal Cantidad { get; set; }
        public decimal Precio { get; set; }
        public decimal TasaITBIS { get; set; }
        public decimal ITBIS { get; set; }
        public decimal Descuento { get; set; }
        public decimal Total { get; set; }
    }

}
