/*
 * Tests two parts of the Factura library: CalculadoraFiscal.Calcular, which splits a price that
 * includes ITBIS into base, discount, tax and total at two decimals, and
 * FacturaXmlBuilder.CrearXml, which writes an invoice as e-CF XML. The XML tests build one sample
 * invoice, set the thread culture for each build, and compare element names and texts as joined
 * strings. A change in element order, namespace or number format then shows up as one readable
 * mismatch.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Threading;
using System.Xml;
using Factura;
using Xunit;

public class CalculadoraFiscalTests
{
    /// <summary>
    /// First row traced: 118 / 1.18 gives base 100.00, 10% of that is a 10.00 discount, 90.00
    /// remains, and 18% of 90 is 16.20, for a total of 106.20.
    /// </summary>
    [Theory]
    // precio, tasa, descuento -> original, base, descuento, base luego, ITBIS, total
    [InlineData("118.00", "18", "10", "118.00", "100.00", "10.00", "90.00", "16.20", "106.20")]
    [InlineData("100", "18", "0", "100.00", "84.75", "0.00", "84.75", "15.25", "100.00")]
    [InlineData("10.05", "0", "50", "10.05", "10.05", "5.03", "5.02", "0.01", "5.03")] // half away from zero: 5.025 -> 5.03
    public void Calcular_SeparaBaseDescuentoEItbis(string precio, string tasa, string desc, string original,
        string basePrecio, string montoDesc, string baseLuego, string itbis, string total)
    {
        // Parsing with the invariant culture reads "118.00" the same on any machine. Using decimal
        // makes the equality checks exact.
        Func<string, decimal> d = s => decimal.Parse(s, CultureInfo.InvariantCulture);
        var r = CalculadoraFiscal.Calcular(d(precio), d(tasa), d(desc));
        // Comparing all six values as one array reports every wrong amount in a single failure.
        Assert.Equal(new[] { d(original), d(basePrecio), d(montoDesc), d(baseLuego), d(itbis), d(total) },
            new[] { r.PrecioOriginal, r.PrecioBase, r.MontoDescuento, r.BaseLuegoDescuento, r.MontoITBIS, r.TotalFinal });
    }
}

public class FacturaXmlBuilderTests
{
    const string Ns = "http://dgii.gov.do/schema/e-CF";

    /// <summary>
    /// The tipoCliente argument is the only part that varies. With 2, the second XML test expects
    /// the Comprador block to drop RNCComprador even though an RNC is set.
    /// </summary>
    static xFactura Ejemplo(int tipoCliente) => new xFactura
    {
        ENCF = "E310000000001", TipoeCF = "31", Fecha = new DateTime(2024, 3, 5, 14, 30, 0),
        Emisor = new Emisor { RNC = "101000001", Nombre = "Tienda SRL", Direccion = "Calle 1", Telefono = "809-555-0100" },
        Cliente = new xCliente { RNC = "131000002", Nombre = "Cliente SA", TipoCliente = tipoCliente },
        Items = new List<DetalleItem> {
            new DetalleItem { Linea = 1, Codigo = "A1", Nombre = "Arroz", Cantidad = 3, Precio = 118m, TasaITBIS = 18, ITBIS = 16.2m, Descuento = 15m, Total = 318.6m },
            new DetalleItem { Linea = 2, Codigo = "B2", Nombre = "Pan", Cantidad = 1, Precio = 12.5m, TasaITBIS = 0, Total = 12.5m } },
        SubTotal = 300m, TotalGravado = 270m, TotalExento = 12.5m, ITBIS = 48.6m, Descuento = 45m, Total = 331.1m,
        FormaPago = "1", Vendedor = "Ana"
    };

    /// <summary>
    /// Only element children are kept, so whitespace or text nodes never shift the indexes used
    /// below.
    /// </summary>
    static XmlElement[] Hijos(XmlNode n) => n.ChildNodes.OfType<XmlElement>().ToArray();
    static string Nombres(XmlNode n) => string.Join(",", Hijos(n).Select(e => e.LocalName));
    static string Valores(XmlNode n) => string.Join("|", Hijos(n).Select(e => e.InnerText));

    /// <summary>
    /// The previous culture is restored in finally, so a failing build does not leave later tests
    /// running under it.
    /// </summary>
    static XmlDocument Crear(xFactura f, string cultura)
    {
        var previa = Thread.CurrentThread.CurrentCulture;
        Thread.CurrentThread.CurrentCulture = new CultureInfo(cultura);
        try { return new FacturaXmlBuilder().CrearXml(f); }
        finally { Thread.CurrentThread.CurrentCulture = previa; }
    }

    [Fact]
    public void CrearXml_ElementosEnOrdenConValores()
    {
        // An empty culture name gives the invariant culture.
        var root = Crear(Ejemplo(1), "").DocumentElement;
        Assert.Equal("eCF", root.LocalName);
        Assert.Equal(Ns, root.NamespaceURI);
        Assert.Equal("E310000000001", root.GetAttribute("Id"));
        Assert.Equal("Encabezado,DetallesItems,Totales,InformacionAdicional", Nombres(root));

        var enc = Hijos(root)[0];
        Assert.Equal("Version,TipoeCF,eNCF,FechaEmision,Emisor,Comprador", Nombres(enc));
        // The sample date has a 14:30 time, but FechaEmision is expected to hold the date alone.
        Assert.Equal("1.0|31|E310000000001|2024-03-05", string.Join("|", Hijos(enc).Take(4).Select(e => e.InnerText)));
        Assert.Equal("RNCEmisor,RazonSocial,Direccion,Telefono", Nombres(Hijos(enc)[4]));
        Assert.Equal("101000001|Tienda SRL|Calle 1|809-555-0100", Valores(Hijos(enc)[4]));
        Assert.Equal("RNCComprador,RazonSocialComprador,TipoCliente", Nombres(Hijos(enc)[5]));
        Assert.Equal("131000002|Cliente SA|1", Valores(Hijos(enc)[5]));

        var items = Hijos(Hijos(root)[1]);
        Assert.Equal(2, items.Length);
        Assert.Equal("NumeroLinea,CodigoItem,NombreItem,Cantidad,PrecioUnitario,MontoDescuento,TasaITBIS,MontoITBIS,MontoItem", Nombres(items[0]));
        // MontoDescuento and MontoITBIS are per-unit values times the quantity (15 × 3 = 45.00,
        // 16.2 × 3 = 48.60). Every amount, including Cantidad, has two decimals, while NumeroLinea
        // does not.
        Assert.Equal("1|A1|Arroz|3.00|118.00|45.00|18.00|48.60|318.60", Valores(items[0]));
        // ITBIS and Descuento are left unset on this item and come out as 0.00.
        Assert.Equal("2|B2|Pan|1.00|12.50|0.00|0.00|0.00|12.50", Valores(items[1]));

        Assert.Equal("SubTotal,TotalGravado,TotalExento,TotalITBIS,TotalDescuentos,MontoTotal", Nombres(Hijos(root)[2]));
        Assert.Equal("300.00|270.00|12.50|48.60|45.00|331.10", Valores(Hijos(root)[2]));
        Assert.Equal("FormaPago,Vendedor", Nombres(Hijos(root)[3]));
        Assert.Equal("1|Ana", Valores(Hijos(root)[3]));
        Assert.True(Hijos(root).All(e => e.NamespaceURI == Ns));
    }

    [Fact]
    public void CrearXml_SinRncCompradorYConPuntoEnCulturaItaliana()
    {
        // it-IT writes decimals with a comma, so the expected "331.10" shows that amounts are
        // formatted independently of the thread culture.
        var root = Crear(Ejemplo(2), "it-IT").DocumentElement;
        var comprador = Hijos(Hijos(root)[0])[5];
        Assert.Equal("RazonSocialComprador,TipoCliente", Nombres(comprador));
        Assert.Equal("Cliente SA|2", Valores(comprador));
        Assert.Equal("331.10", Hijos(Hijos(root)[2])[5].InnerText);
    }
}
