/*
 * Signs an XML document in place with an enveloped XML-DSig signature, using an RSA certificate
 * from the local machine store, and verifies such signatures. The constructor locates the
 * certificate and requires a private key. Sign references the root by its Id attribute, digests it
 * with SHA-256, and appends a Signature carrying the certificate and a signing-time object. Verify
 * checks the first Signature against the certificate in its own KeyInfo.
 */
using System;
using System.Security.Cryptography;
using System.Security.Cryptography.Xml;
using System.Security.Cryptography.X509Certificates;
using System.Xml;

    namespace Factura
    {
        public class XmlDgiiSigner
        {
            private readonly X509Certificate2 _certificate;

            private const string SHA256_URI =
       "http://www.w3.org/2001/04/xmlenc#sha256";

            private const string RSA_SHA256 =
                "http://www.w3.org/2001/04/xmldsig-more#rsa-sha256";

            private const string SHA256 =
                "http://www.w3.org/2001/04/xmlenc#sha256";

            private const string EXC_C14N =
                "http://www.w3.org/2001/10/xml-exc-c14n#";

            private const string XADES =
                "http://uri.etsi.org/01903/v1.3.2#";

            /// <summary>
            /// Throws if no certificate matches or if it lacks a private key, so any constructed
            /// instance holds a key-bearing certificate.
            /// </summary>
            public XmlDgiiSigner(string thumbprint)
            {
                _certificate = BuscarCertificado(thumbprint);

                if (_certificate == null)
                    throw new Exception("Certificado no encontrado");

                if (!_certificate.HasPrivateKey)
                    throw new Exception("El certificado no tiene clave privada");
            }

            /// <summary>
            /// Searches LocalMachine\My with validOnly false, so expired or untrusted certificates
            /// also match. Spaces are stripped so a thumbprint copied with separators still
            /// matches, and the first match is returned.
            /// </summary>
            private X509Certificate2 BuscarCertificado(string thumbprint)
            {
                using (var store = new X509Store(
                    StoreName.My,
                    StoreLocation.LocalMachine))
                {
                    store.Open(OpenFlags.ReadOnly);

                    var col = store.Certificates.Find(
                        X509FindType.FindByThumbprint,
                        thumbprint.Replace(" ", ""),
                        false);

                    if (col.Count == 0)
                        return null;

                    return col[0];
                }
            }

            public XmlDocument Sign(XmlDocument xmlDoc)
            {
                if (xmlDoc == null)
                    throw new ArgumentNullException("xmlDoc");

                if (xmlDoc.DocumentElement == null)
                    throw new Exception("XML sin nodo raíz");

                // Set before hashing so that saving the document later keeps the whitespace nodes
                // the digest was computed over.
                xmlDoc.PreserveWhitespace = true;

                string id = xmlDoc.DocumentElement.GetAttribute("Id");

                if (string.IsNullOrEmpty(id))
                    throw new Exception("El XML debe tener atributo Id (eNCF)");

                using (RSA rsa =
                    _certificate.GetRSAPrivateKey())
                {
                    if (rsa == null)
                        throw new Exception("No se pudo obtener la clave privada");

                    SignedXml signedXml =
                        new SignedXml(xmlDoc);

                    signedXml.SigningKey = rsa;

                    signedXml.SignedInfo.CanonicalizationMethod =
                        EXC_C14N;

                    signedXml.SignedInfo.SignatureMethod =
                        RSA_SHA256;

                    Reference reference =
                        new Reference();

                    // SignedXml resolves '#' + id to the element whose Id attribute holds that
                    // value, which is the root, so the whole invoice is covered.
                    reference.Uri = "#" + id;

                    // 🔥 DIGEST CORRECTO
                    reference.DigestMethod = SHA256_URI;

                    // The enveloped-signature transform drops the Signature element from the
                    // digested content, which is what allows it to be appended inside the same
                    // root afterwards. Exclusive canonicalization then normalizes namespaces
                    // before hashing.
                    reference.AddTransform(
                        new XmlDsigEnvelopedSignatureTransform());

                    reference.AddTransform(
                        new XmlDsigExcC14NTransform());

                    signedXml.AddReference(reference);

                    KeyInfo keyInfo =
                        new KeyInfo();

                    keyInfo.AddClause(
                        new KeyInfoX509Data(_certificate));

                    signedXml.KeyInfo = keyInfo;

                    XmlDocument xades =
                        new XmlDocument();

                    xades.PreserveWhitespace = true;

                    // The zzz specifier gives the local offset as ±hh:mm, and the T is copied
                    // literally, producing an ISO 8601 timestamp with seconds and offset.
                    XmlElement signingTime = xades.CreateElement(
     "xades",
     "SigningTime",
     XADES);

                    // 🔥 FORMATO CORRECTO
                    signingTime.InnerText = DateTimeOffset.Now
                        .ToString("yyyy-MM-ddTHH:mm:sszzz");

                    

                    xades.AppendChild(signingTime);

                    DataObject qualifying =
                        new DataObject();

                    qualifying.Data = xades.ChildNodes;

                    signedXml.AddObject(qualifying);

                    // Needs the key, algorithms, reference and KeyInfo set first. It hashes the
                    // referenced root and signs SignedInfo. The resulting element belongs to
                    // another document, hence the ImportNode below.
                    signedXml.ComputeSignature();

                    XmlElement signature =
                        signedXml.GetXml();

                    // The signature becomes the root's last child, after InformacionAdicional. The
                    // RSA key is disposed only when the using block ends, after signing is
                    // finished.
                    xmlDoc.DocumentElement.AppendChild(
                        xmlDoc.ImportNode(signature, true));
                }

                return xmlDoc;
            }

            /// <summary>
            /// Throws when there is no Signature element, but returns false when KeyInfo carries no
            /// X509 certificate, so callers must handle both outcomes.
            /// </summary>
            public bool Verify(XmlDocument xmlDoc)
            {
                if (xmlDoc == null)
                    throw new ArgumentNullException("xmlDoc");

                // GetElementsByTagName matches the qualified name, so only an unprefixed Signature
                // element is found, and only the first in document order is checked.
                XmlNodeList nodes =
                    xmlDoc.GetElementsByTagName("Signature");

                if (nodes.Count == 0)
                    throw new Exception(
                        "No se encontró la firma en el XML");

                SignedXml signedXml =
                    new SignedXml(xmlDoc);

                signedXml.LoadXml(
                    (XmlElement)nodes[0]);

                // Checks against the certificate embedded in KeyInfo, including its chain of trust.
                X509Certificate2 cert = null;

                foreach (KeyInfoClause clause in signedXml.KeyInfo)
                {
                    KeyInfoX509Data data = clause as KeyInfoX509Data;

                    if (data != null && data.Certificates != null && data.Certificates.Count > 0)
                    {
                        cert = data.Certificates[0] as X509Certificate2;
                        break;
                    }
                }

                if (cert == null)
                    return false;

                return signedXml.CheckSignature(cert, false);
            }

            /// <summary>
            /// Parses a string with whitespace kept, the same way the other documents here are
            /// loaded around signing.
            /// </summary>
            private XmlDocument LoadXml(string xmlString)
            {
                XmlDocument doc =
                    new XmlDocument();

                doc.PreserveWhitespace = true;

                doc.LoadXml(xmlString);

                return doc;
            }
        }
    }
