/*
 * Builds an e-CF invoice document from an xFactura by streaming elements through an XmlWriter into
 * memory, then parsing that text back into an XmlDocument. Elements go out in a fixed order:
 * header with issuer and buyer, one Item per invoice line, totals, then additional information.
 * The returned document keeps its indentation whitespace, so it can be handed to a signer as is.
 */
using System;
using System.Globalization;
using System.IO;
using System.Text;
using System.Xml;

    namespace Factura
    {
        public class FacturaXmlBuilder
        {
            /// <summary>
            /// A null factura, or a null Emisor, Cliente or Items on it, throws
            /// NullReferenceException partway through writing. An empty Items list yields an empty
            /// DetallesItems element.
            /// </summary>
            public XmlDocument CrearXml(xFactura factura)
            {
                // UTF8Encoding(false) writes no byte-order mark. Indent adds line breaks and
                // spaces, which become text nodes in the returned document.
                var settings = new XmlWriterSettings
                {
                    Encoding = new UTF8Encoding(false),
                    Indent = true
                };

                using (var stream = new MemoryStream())
                {
                    XmlDocument resultado;

                    using (var writer = XmlWriter.Create(stream, settings))
                    {
                        writer.WriteStartDocument();

                        // ROOT
                        writer.WriteStartElement("eCF", "http://dgii.gov.do/schema/e-CF");
                        // The eNCF value goes both into the root Id attribute and into the eNCF
                        // element. XmlDgiiSigner.Sign reads this Id to build its reference URI and
                        // throws if it is empty.
                        writer.WriteAttributeString("Id", factura.ENCF);

                        // ENCABEZADO
                        writer.WriteStartElement("Encabezado");
                        writer.WriteElementString("Version", "1.0");
                        writer.WriteElementString("TipoeCF", factura.TipoeCF);
                        writer.WriteElementString("eNCF", factura.ENCF);
                        writer.WriteElementString("FechaEmision", factura.Fecha.ToString("yyyy-MM-dd"));

                        // EMISOR
                        writer.WriteStartElement("Emisor");
                        writer.WriteElementString("RNCEmisor", factura.Emisor.RNC);
                        writer.WriteElementString("RazonSocial", factura.Emisor.Nombre);
                        writer.WriteElementString("Direccion", factura.Emisor.Direccion);
                        writer.WriteElementString("Telefono", factura.Emisor.Telefono);
                        writer.WriteEndElement();

                        // COMPRADOR
                        writer.WriteStartElement("Comprador");

                        // Only buyer type 1 gets an RNCComprador element; for any other type the
                        // buyer is identified by name and type alone.
                        if (factura.Cliente.TipoCliente == 1)
                        {
                            writer.WriteElementString("RNCComprador", factura.Cliente.RNC);
                        }

                        writer.WriteElementString("RazonSocialComprador", factura.Cliente.Nombre);
                        writer.WriteElementString("TipoCliente", factura.Cliente.TipoCliente.ToString());

                        writer.WriteEndElement();

                        // This closes Encabezado, so Emisor and Comprador sit inside it next to
                        // the version, type, number and date fields.
                        writer.WriteEndElement(); // ✅ CIERRE ENCABEZADO

                        // ITEMS
                        writer.WriteStartElement("DetallesItems");

                        foreach (var item in factura.Items)
                        {
                            writer.WriteStartElement("Item");

                            writer.WriteElementString("NumeroLinea", item.Linea.ToString());
                            writer.WriteElementString("CodigoItem", item.Codigo);
                            writer.WriteElementString("NombreItem", item.Nombre);
                            // Amounts are formatted with the invariant culture, so the XML always
                            // carries a period as the decimal separator, e.g. "12.50".
                            writer.WriteElementString("Cantidad", item.Cantidad.ToString("0.00", CultureInfo.InvariantCulture));
                            writer.WriteElementString("PrecioUnitario", item.Precio.ToString("0.00", CultureInfo.InvariantCulture));

                            // The item's Descuento and ITBIS are multiplied by Cantidad to give
                            // line amounts. For example, a discount of 1.50 with quantity 3 is
                            // written as 4.50. PrecioUnitario and MontoItem are written as stored.
                            writer.WriteElementString("MontoDescuento",
                                (item.Descuento * item.Cantidad).ToString("0.00", CultureInfo.InvariantCulture));

                            writer.WriteElementString("TasaITBIS", item.TasaITBIS.ToString("0.00", CultureInfo.InvariantCulture));
                            writer.WriteElementString("MontoITBIS",
                                (item.ITBIS * item.Cantidad).ToString("0.00", CultureInfo.InvariantCulture));

                            writer.WriteElementString("MontoItem", item.Total.ToString("0.00", CultureInfo.InvariantCulture));

                            writer.WriteEndElement(); // Item
                        }

                        writer.WriteEndElement(); // DetallesItems

                        // TOTALES
                        writer.WriteStartElement("Totales");
                        // Totals are copied from the invoice rather than summed from the items, so
                        // they agree with DetallesItems only if the caller computed them
                        // consistently.
                        writer.WriteElementString("SubTotal", factura.SubTotal.ToString("0.00", CultureInfo.InvariantCulture));
                        writer.WriteElementString("TotalGravado", factura.TotalGravado.ToString("0.00", CultureInfo.InvariantCulture));
                        writer.WriteElementString("TotalExento", factura.TotalExento.ToString("0.00", CultureInfo.InvariantCulture));
                        writer.WriteElementString("TotalITBIS", factura.ITBIS.ToString("0.00", CultureInfo.InvariantCulture));
                        writer.WriteElementString("TotalDescuentos", factura.Descuento.ToString("0.00", CultureInfo.InvariantCulture));
                        writer.WriteElementString("MontoTotal", factura.Total.ToString("0.00", CultureInfo.InvariantCulture));
                        writer.WriteEndElement();

                        // ADICIONAL
                        writer.WriteStartElement("InformacionAdicional");
                        writer.WriteElementString("FormaPago", factura.FormaPago);
                        writer.WriteElementString("Vendedor", factura.Vendedor);
                        writer.WriteEndElement();

                        writer.WriteEndElement(); // eCF
                        writer.WriteEndDocument();
                    }

                    // 🔥 IMPORTANTÍSIMO
                    stream.Position = 0;

                    // Leaving the writer's using block has flushed everything into the stream, and
                    // the rewind above lets the reader start at the first byte. Without it,
                    // ReadToEnd returns an empty string and LoadXml throws.
                    resultado = new XmlDocument();
                    // Preserving whitespace keeps the indentation text nodes when parsing, so the
                    // DOM matches the written text and a later signature covers that same content.
                    resultado.PreserveWhitespace = true;

                    using (var reader = new StreamReader(stream, Encoding.UTF8))
                    {
                        string xmlSeguro = reader.ReadToEnd();
                        // Parsing from a string ignores the encoding named in the XML declaration,
                        // so decoding the stream as UTF-8 on the line above is what determines how
                        // the bytes are read.
                        resultado.LoadXml(xmlSeguro);
                    }

                    return resultado;
                }
            }
        }
    }
