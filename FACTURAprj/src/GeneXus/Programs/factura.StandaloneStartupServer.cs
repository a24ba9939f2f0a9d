/*
 * Rebuilds the state of the factura transaction form at the start of each request. On a POST,
 * standaloneStartupServer reads hidden Z-prefixed fields and the mode flags, then reads each
 * visible edit control. Numbers are range-checked and dates validated; a bad value adds a message,
 * sets AnyError and wbErr, moves focus and resets the attribute. Each A value is echoed through
 * AssignAttri, and the n-prefixed null flags are derived from zero or blank values. Without a POST
 * it picks display mode (the viewer parameter plus a key from the URL) or insert mode, calling
 * standaloneNotModal before standaloneModal.
 */
using GeneXus.Application;
using GeneXus.Cryptography;
using GeneXus.Data;
using GeneXus.Data.NTier;
using GeneXus.Http;
using GeneXus.Http.Client;
using GeneXus.Metadata;
using GeneXus.Procedure;
using GeneXus.Reorg;
using GeneXus.Storage;
using GeneXus.Utils;
using GeneXus.Web;
using GeneXus.WebControls;
using GeneXus.WebServices;
using GeneXus.WebServices.Security;
using GeneXus.XML;
using GeneXus.XML.Xsl;
using System;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Web;
using System.Web.Caching;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Xml.Serialization;
using System.Data.SqlTypes;
using System.Web.Security;
namespace GeneXus.Programs {
	public partial class factura : GXDataArea, System.Web.SessionState.IRequiresSessionState
	{
		/// <summary>
		/// Called at the start of request processing. It only fills fields of the partial class and
		/// sets error state, and it never stops early: every field is read even after an earlier
		/// one fails, so all messages are queued together. A later error overwrites
		/// GX_FocusControl, so the last failing control ends up with focus. Both branches call
		/// standaloneNotModal; only the GET branch calls standaloneModal here.
		/// </summary>
		protected void standaloneStartupServer( )
		{
			// Sets the context flag before any field is read, so later code in the same request
			// can see that startup has already run.
			context.wbGlbDoneStart = 1;
			// Defaults are applied first, so anything read below from the request overrides them
			// rather than being overwritten by them.
			assign_properties_default( ) ;
			// Only a POST carries the form fields. Any other method takes the else branch and
			// builds a fresh display or insert form from URL parameters.
			if ( StringUtil.StrCmp(context.GetRequestMethod( ), "POST") == 0 )
			{
				// The Z-prefixed values come from hidden fields named after each attribute, not
				// from the visible controls. They are parsed with the same CToN separators as the
				// visible numeric fields, but without any range check, and narrowed by a cast to
				// the attribute's type.
				Z348Factura_FacturaId = (long)(context.localUtil.CToN( cgiGet( "Z348Factura_FacturaId"), ",", "."));
				Z480Factura_FacturaFolioTributario = cgiGet( "Z480Factura_FacturaFolioTributario");
				Z349Factura_EntidadId = (long)(context.localUtil.CToN( cgiGet( "Z349Factura_EntidadId"), ",", "."));
				Z350Factura_EntidadDireccionId = (long)(context.localUtil.CToN( cgiGet( "Z350Factura_EntidadDireccionId"), ",", "."));
				// Hidden date-time fields are parsed with CToT and its second argument 0. Unlike
				// the visible date fields, they get no VCDateTime check first.
				Z481Factura_FacturaFechaEmision = context.localUtil.CToT( cgiGet( "Z481Factura_FacturaFechaEmision"), 0);
				Z482Factura_FacturaFechaVencimiento = context.localUtil.CToT( cgiGet( "Z482Factura_FacturaFechaVencimiento"), 0);
				Z483Factura_FacturaSubTotalAfecto = context.localUtil.CToN( cgiGet( "Z483Factura_FacturaSubTotalAfecto"), ",", ".");
				Z484Factura_FacturaSubTotalExento = context.localUtil.CToN( cgiGet( "Z484Factura_FacturaSubTotalExento"), ",", ".");
				Z485Factura_FacturaIVA = context.localUtil.CToN( cgiGet( "Z485Factura_FacturaIVA"), ",", ".");
				Z486Factura_FacturaTotal = context.localUtil.CToN( cgiGet( "Z486Factura_FacturaTotal"), ",", ".");
				// The cast to short only narrows the decimal from CToN. A hidden value outside the
				// short range is not checked here.
				Z487Factura_FacturaEstado = (short)(context.localUtil.CToN( cgiGet( "Z487Factura_FacturaEstado"), ",", "."));
				Z488Factura_FacturaComprobantePago = (long)(context.localUtil.CToN( cgiGet( "Z488Factura_FacturaComprobantePago"), ",", "."));
				Z489Factura_FacturaSubTotalAfectoOrigen = context.localUtil.CToN( cgiGet( "Z489Factura_FacturaSubTotalAfectoOrigen"), ",", ".");
				Z490Factura_FacturaSubTotalExentoOrigen = context.localUtil.CToN( cgiGet( "Z490Factura_FacturaSubTotalExentoOrigen"), ",", ".");
				Z491Factura_FacturaIVAOrigen = context.localUtil.CToN( cgiGet( "Z491Factura_FacturaIVAOrigen"), ",", ".");
				Z492Factura_FacturaTotalOrigen = context.localUtil.CToN( cgiGet( "Z492Factura_FacturaTotalOrigen"), ",", ".");
				Z493Factura_FacturaPeriodoContAno = (short)(context.localUtil.CToN( cgiGet( "Z493Factura_FacturaPeriodoContAno"), ",", "."));
				// The null flag is derived from the A attribute, which at this point still holds
				// whatever the field had before this request's visible control is read. It is
				// recomputed further down, after A493 is parsed from its control.
				n493Factura_FacturaPeriodoContAno = (bool)((0==A493Factura_FacturaPeriodoContAno) ? true : false);
				Z494Factura_FacturaPeriodoContMes = (short)(context.localUtil.CToN( cgiGet( "Z494Factura_FacturaPeriodoContMes"), ",", "."));
				n494Factura_FacturaPeriodoContMes = (bool)((0==A494Factura_FacturaPeriodoContMes) ? true : false);
				Z495Factura_FacturaEsFacturable = (short)(context.localUtil.CToN( cgiGet( "Z495Factura_FacturaEsFacturable"), ",", "."));
				Z496Factura_FacturaNumOrdenCompra = cgiGet( "Z496Factura_FacturaNumOrdenCompra");
				// String flags count a value as null when it is empty after RTrim, so a field of
				// only trailing spaces is treated as null too.
				n496Factura_FacturaNumOrdenCompra = (bool)((String.IsNullOrEmpty(StringUtil.RTrim( A496Factura_FacturaNumOrdenCompra))) ? true : false);
				Z497Factura_FacturaDescuentos = context.localUtil.CToN( cgiGet( "Z497Factura_FacturaDescuentos"), ",", ".");
				n497Factura_FacturaDescuentos = (bool)((Convert.ToDecimal(0)==A497Factura_FacturaDescuentos) ? true : false);
				Z498Factura_FacturaEditar = (short)(context.localUtil.CToN( cgiGet( "Z498Factura_FacturaEditar"), ",", "."));
				Z499Factura_FacturaError = (short)(context.localUtil.CToN( cgiGet( "Z499Factura_FacturaError"), ",", "."));
				n499Factura_FacturaError = (bool)((0==A499Factura_FacturaError) ? true : false);
				Z501Factura_FacturaCodigoHES = cgiGet( "Z501Factura_FacturaCodigoHES");
				n501Factura_FacturaCodigoHES = (bool)((String.IsNullOrEmpty(StringUtil.RTrim( A501Factura_FacturaCodigoHES))) ? true : false);
				Z502Factura_FacturaGlosa = cgiGet( "Z502Factura_FacturaGlosa");
				n502Factura_FacturaGlosa = (bool)((String.IsNullOrEmpty(StringUtil.RTrim( A502Factura_FacturaGlosa))) ? true : false);
				Z503Factura_FacturaEstadoSII = (int)(context.localUtil.CToN( cgiGet( "Z503Factura_FacturaEstadoSII"), ",", "."));
				n503Factura_FacturaEstadoSII = (bool)((0==A503Factura_FacturaEstadoSII) ? true : false);
				// Read straight from the posted hidden field, with no parsing, like the other
				// string Z fields.
				Z363DocumentoTributario_DocumentoTributarioCodigo = cgiGet( "Z363DocumentoTributario_DocumentoTributarioCodigo");
				// The confirmation and modification flags come back from the posted form as
				// numbers and are kept as shorts.
				IsConfirmed = (short)(context.localUtil.CToN( cgiGet( "IsConfirmed"), ",", "."));
				IsModified = (short)(context.localUtil.CToN( cgiGet( "IsModified"), ",", "."));
				// Gx_mode is taken from the posted "Mode" field here. Only the GET branch sets it
				// to a literal value.
				Gx_mode = cgiGet( "Mode");
				// The blob's file name and type are first taken from hidden fields. Below they are
				// replaced by the upload's own metadata only when the blob control posted a
				// non-blank value.
				edtFactura_FacturaArchivoBlob_Filename = cgiGet( "FACTURA_FACTURAARCHIVOBLOB_Filename");
				edtFactura_FacturaArchivoBlob_Filetype = cgiGet( "FACTURA_FACTURAARCHIVOBLOB_Filetype");
				// CToN runs twice on the same input, once per bound. The accepted range is 0
				// through 9999999999, ten digits. For example, "12345678901" has eleven digits,
				// exceeds the upper bound and takes the error branch; "-1" fails the lower bound.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaId_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaId_Internalname), ",", ".") > Convert.ToDecimal( 9999999999L ) ) )
				{
					// Queues the localized GXM_badnum message against the control name. It does
					// not throw, so processing goes on to the next field.
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAID");
					AnyError = 1;
					// The focus is stored and also echoed through AssignAttri, so the value sent
					// back matches the field. A later failing field replaces both.
					GX_FocusControl = edtFactura_FacturaId_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					// On error the attribute is reset to 0 rather than left unparsed, so later
					// code sees a defined value while AnyError marks the request as failed.
					A348Factura_FacturaId = 0;
					// The key's null flag is cleared in both branches. The key attribute is never
					// marked null by this method.
					n348Factura_FacturaId = false;
					AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
				}
				else
				{
					// Parsed a third time for the accepted value and cast to long. This is only
					// reached when the value lies within 0 to 9999999999, so the cast cannot
					// overflow.
					A348Factura_FacturaId = (long)(context.localUtil.CToN( cgiGet( edtFactura_FacturaId_Internalname), ",", "."));
					n348Factura_FacturaId = false;
					AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
				}
				// Free-text fields are copied verbatim, with no length or format check at this
				// point.
				A363DocumentoTributario_DocumentoTributarioCodigo = cgiGet( edtDocumentoTributario_DocumentoTributarioCodigo_Internalname);
				AssignAttri("", false, "A363DocumentoTributario_DocumentoTributarioCodigo", A363DocumentoTributario_DocumentoTributarioCodigo);
				A480Factura_FacturaFolioTributario = cgiGet( edtFactura_FacturaFolioTributario_Internalname);
				AssignAttri("", false, "A480Factura_FacturaFolioTributario", A480Factura_FacturaFolioTributario);
				// The same ten-digit range check as the key field. The entity id has no null flag,
				// so only the value is reset on error.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_EntidadId_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_EntidadId_Internalname), ",", ".") > Convert.ToDecimal( 9999999999L ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_ENTIDADID");
					AnyError = 1;
					GX_FocusControl = edtFactura_EntidadId_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A349Factura_EntidadId = 0;
					AssignAttri("", false, "A349Factura_EntidadId", StringUtil.LTrimStr( (decimal)(A349Factura_EntidadId), 10, 0));
				}
				else
				{
					A349Factura_EntidadId = (long)(context.localUtil.CToN( cgiGet( edtFactura_EntidadId_Internalname), ",", "."));
					AssignAttri("", false, "A349Factura_EntidadId", StringUtil.LTrimStr( (decimal)(A349Factura_EntidadId), 10, 0));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_EntidadDireccionId_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_EntidadDireccionId_Internalname), ",", ".") > Convert.ToDecimal( 9999999999L ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_ENTIDADDIRECCIONID");
					AnyError = 1;
					GX_FocusControl = edtFactura_EntidadDireccionId_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A350Factura_EntidadDireccionId = 0;
					AssignAttri("", false, "A350Factura_EntidadDireccionId", StringUtil.LTrimStr( (decimal)(A350Factura_EntidadDireccionId), 10, 0));
				}
				else
				{
					A350Factura_EntidadDireccionId = (long)(context.localUtil.CToN( cgiGet( edtFactura_EntidadDireccionId_Internalname), ",", "."));
					AssignAttri("", false, "A350Factura_EntidadDireccionId", StringUtil.LTrimStr( (decimal)(A350Factura_EntidadDireccionId), 10, 0));
				}
				// VCDateTime returning 0 marks the text as an invalid date-time. An invalid date
				// takes the error branch instead of being parsed by CToT.
				if ( context.localUtil.VCDateTime( cgiGet( edtFactura_FacturaFechaEmision_Internalname), 2, 0) == 0 )
				{
					// The date messages pass a readable field label as the message argument,
					// unlike the numeric messages, which pass an empty string.
					GX_msglist.addItem(context.GetMessage( "GXM_baddatetime", new   object[]  {"Factura_Factura Fecha Emision"}), 1, "FACTURA_FACTURAFECHAEMISION");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaFechaEmision_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					// DateTime.MinValue is the reset value for a rejected date. It is echoed with
					// the same TToC formatting used for accepted dates.
					A481Factura_FacturaFechaEmision = DateTime.MinValue;
					AssignAttri("", false, "A481Factura_FacturaFechaEmision", context.localUtil.TToC( A481Factura_FacturaFechaEmision, 10, 8, 0, 3, "/", ":", " "));
				}
				else
				{
					// Only text that passed VCDateTime is converted. CToT here uses its
					// single-argument form.
					A481Factura_FacturaFechaEmision = context.localUtil.CToT( cgiGet( edtFactura_FacturaFechaEmision_Internalname));
					AssignAttri("", false, "A481Factura_FacturaFechaEmision", context.localUtil.TToC( A481Factura_FacturaFechaEmision, 10, 8, 0, 3, "/", ":", " "));
				}
				// The due date follows the same validate-then-parse pattern as the issue date. No
				// check relates the two dates here.
				if ( context.localUtil.VCDateTime( cgiGet( edtFactura_FacturaFechaVencimiento_Internalname), 2, 0) == 0 )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_baddatetime", new   object[]  {"Factura_Factura Fecha Vencimiento"}), 1, "FACTURA_FACTURAFECHAVENCIMIENTO");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaFechaVencimiento_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A482Factura_FacturaFechaVencimiento = DateTime.MinValue;
					AssignAttri("", false, "A482Factura_FacturaFechaVencimiento", context.localUtil.TToC( A482Factura_FacturaFechaVencimiento, 10, 8, 0, 3, "/", ":", " "));
				}
				else
				{
					A482Factura_FacturaFechaVencimiento = context.localUtil.CToT( cgiGet( edtFactura_FacturaFechaVencimiento_Internalname));
					AssignAttri("", false, "A482Factura_FacturaFechaVencimiento", context.localUtil.TToC( A482Factura_FacturaFechaVencimiento, 10, 8, 0, 3, "/", ":", " "));
				}
				// Amount fields allow 0 through 99999999999999.9999, which is fourteen integer
				// digits and four decimals. For example, 100000000000000 has fifteen integer
				// digits and fails.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalAfecto_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalAfecto_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURASUBTOTALAFECTO");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaSubTotalAfecto_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A483Factura_FacturaSubTotalAfecto = 0;
					// LTrimStr formats with length 19 and 4 decimals, which matches the range: 14
					// integer digits, the separator and 4 decimals make 19 characters.
					AssignAttri("", false, "A483Factura_FacturaSubTotalAfecto", StringUtil.LTrimStr( A483Factura_FacturaSubTotalAfecto, 19, 4));
				}
				else
				{
					A483Factura_FacturaSubTotalAfecto = context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalAfecto_Internalname), ",", ".");
					AssignAttri("", false, "A483Factura_FacturaSubTotalAfecto", StringUtil.LTrimStr( A483Factura_FacturaSubTotalAfecto, 19, 4));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalExento_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalExento_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURASUBTOTALEXENTO");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaSubTotalExento_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A484Factura_FacturaSubTotalExento = 0;
					AssignAttri("", false, "A484Factura_FacturaSubTotalExento", StringUtil.LTrimStr( A484Factura_FacturaSubTotalExento, 19, 4));
				}
				else
				{
					A484Factura_FacturaSubTotalExento = context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalExento_Internalname), ",", ".");
					AssignAttri("", false, "A484Factura_FacturaSubTotalExento", StringUtil.LTrimStr( A484Factura_FacturaSubTotalExento, 19, 4));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaIVA_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaIVA_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAIVA");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaIVA_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A485Factura_FacturaIVA = 0;
					AssignAttri("", false, "A485Factura_FacturaIVA", StringUtil.LTrimStr( A485Factura_FacturaIVA, 19, 4));
				}
				else
				{
					A485Factura_FacturaIVA = context.localUtil.CToN( cgiGet( edtFactura_FacturaIVA_Internalname), ",", ".");
					AssignAttri("", false, "A485Factura_FacturaIVA", StringUtil.LTrimStr( A485Factura_FacturaIVA, 19, 4));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaTotal_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaTotal_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURATOTAL");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaTotal_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A486Factura_FacturaTotal = 0;
					AssignAttri("", false, "A486Factura_FacturaTotal", StringUtil.LTrimStr( A486Factura_FacturaTotal, 19, 4));
				}
				else
				{
					A486Factura_FacturaTotal = context.localUtil.CToN( cgiGet( edtFactura_FacturaTotal_Internalname), ",", ".");
					AssignAttri("", false, "A486Factura_FacturaTotal", StringUtil.LTrimStr( A486Factura_FacturaTotal, 19, 4));
				}
				// Short-typed fields are capped at 9999 and echoed with width 4, so the short cast
				// in the else branch cannot overflow.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEstado_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEstado_Internalname), ",", ".") > Convert.ToDecimal( 9999 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAESTADO");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaEstado_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A487Factura_FacturaEstado = 0;
					AssignAttri("", false, "A487Factura_FacturaEstado", StringUtil.LTrimStr( (decimal)(A487Factura_FacturaEstado), 4, 0));
				}
				else
				{
					A487Factura_FacturaEstado = (short)(context.localUtil.CToN( cgiGet( edtFactura_FacturaEstado_Internalname), ",", "."));
					AssignAttri("", false, "A487Factura_FacturaEstado", StringUtil.LTrimStr( (decimal)(A487Factura_FacturaEstado), 4, 0));
				}
				// Although this value is compared against amounts elsewhere in the form, it is
				// range-checked like the ids: whole numbers up to ten digits, held as long.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaComprobantePago_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaComprobantePago_Internalname), ",", ".") > Convert.ToDecimal( 9999999999L ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURACOMPROBANTEPAGO");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaComprobantePago_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A488Factura_FacturaComprobantePago = 0;
					AssignAttri("", false, "A488Factura_FacturaComprobantePago", StringUtil.LTrimStr( (decimal)(A488Factura_FacturaComprobantePago), 10, 0));
				}
				else
				{
					A488Factura_FacturaComprobantePago = (long)(context.localUtil.CToN( cgiGet( edtFactura_FacturaComprobantePago_Internalname), ",", "."));
					AssignAttri("", false, "A488Factura_FacturaComprobantePago", StringUtil.LTrimStr( (decimal)(A488Factura_FacturaComprobantePago), 10, 0));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalAfectoOrigen_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalAfectoOrigen_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURASUBTOTALAFECTOORIGEN");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaSubTotalAfectoOrigen_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A489Factura_FacturaSubTotalAfectoOrigen = 0;
					AssignAttri("", false, "A489Factura_FacturaSubTotalAfectoOrigen", StringUtil.LTrimStr( A489Factura_FacturaSubTotalAfectoOrigen, 19, 4));
				}
				else
				{
					A489Factura_FacturaSubTotalAfectoOrigen = context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalAfectoOrigen_Internalname), ",", ".");
					AssignAttri("", false, "A489Factura_FacturaSubTotalAfectoOrigen", StringUtil.LTrimStr( A489Factura_FacturaSubTotalAfectoOrigen, 19, 4));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalExentoOrigen_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalExentoOrigen_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURASUBTOTALEXENTOORIGEN");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaSubTotalExentoOrigen_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A490Factura_FacturaSubTotalExentoOrigen = 0;
					AssignAttri("", false, "A490Factura_FacturaSubTotalExentoOrigen", StringUtil.LTrimStr( A490Factura_FacturaSubTotalExentoOrigen, 19, 4));
				}
				else
				{
					A490Factura_FacturaSubTotalExentoOrigen = context.localUtil.CToN( cgiGet( edtFactura_FacturaSubTotalExentoOrigen_Internalname), ",", ".");
					AssignAttri("", false, "A490Factura_FacturaSubTotalExentoOrigen", StringUtil.LTrimStr( A490Factura_FacturaSubTotalExentoOrigen, 19, 4));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaIVAOrigen_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaIVAOrigen_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAIVAORIGEN");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaIVAOrigen_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A491Factura_FacturaIVAOrigen = 0;
					AssignAttri("", false, "A491Factura_FacturaIVAOrigen", StringUtil.LTrimStr( A491Factura_FacturaIVAOrigen, 19, 4));
				}
				else
				{
					A491Factura_FacturaIVAOrigen = context.localUtil.CToN( cgiGet( edtFactura_FacturaIVAOrigen_Internalname), ",", ".");
					AssignAttri("", false, "A491Factura_FacturaIVAOrigen", StringUtil.LTrimStr( A491Factura_FacturaIVAOrigen, 19, 4));
				}
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaTotalOrigen_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaTotalOrigen_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURATOTALORIGEN");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaTotalOrigen_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A492Factura_FacturaTotalOrigen = 0;
					AssignAttri("", false, "A492Factura_FacturaTotalOrigen", StringUtil.LTrimStr( A492Factura_FacturaTotalOrigen, 19, 4));
				}
				else
				{
					A492Factura_FacturaTotalOrigen = context.localUtil.CToN( cgiGet( edtFactura_FacturaTotalOrigen_Internalname), ",", ".");
					AssignAttri("", false, "A492Factura_FacturaTotalOrigen", StringUtil.LTrimStr( A492Factura_FacturaTotalOrigen, 19, 4));
				}
				// Year and month both use the 0 to 9999 range. Nothing here limits the month to
				// calendar values.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaPeriodoContAno_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaPeriodoContAno_Internalname), ",", ".") > Convert.ToDecimal( 9999 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAPERIODOCONTANO");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaPeriodoContAno_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A493Factura_FacturaPeriodoContAno = 0;
					// The null flag is cleared in both branches and then recomputed right after
					// the if/else, so the value left here never survives.
					n493Factura_FacturaPeriodoContAno = false;
					AssignAttri("", false, "A493Factura_FacturaPeriodoContAno", StringUtil.LTrimStr( (decimal)(A493Factura_FacturaPeriodoContAno), 4, 0));
				}
				else
				{
					A493Factura_FacturaPeriodoContAno = (short)(context.localUtil.CToN( cgiGet( edtFactura_FacturaPeriodoContAno_Internalname), ",", "."));
					n493Factura_FacturaPeriodoContAno = false;
					AssignAttri("", false, "A493Factura_FacturaPeriodoContAno", StringUtil.LTrimStr( (decimal)(A493Factura_FacturaPeriodoContAno), 4, 0));
				}
				// A year of 0, whether typed or forced by an error, marks the attribute as null.
				// For example, posting "0" gives A493 = 0, so n493 becomes true.
				n493Factura_FacturaPeriodoContAno = (bool)((0==A493Factura_FacturaPeriodoContAno) ? true : false);
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaPeriodoContMes_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaPeriodoContMes_Internalname), ",", ".") > Convert.ToDecimal( 9999 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAPERIODOCONTMES");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaPeriodoContMes_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A494Factura_FacturaPeriodoContMes = 0;
					n494Factura_FacturaPeriodoContMes = false;
					AssignAttri("", false, "A494Factura_FacturaPeriodoContMes", StringUtil.LTrimStr( (decimal)(A494Factura_FacturaPeriodoContMes), 4, 0));
				}
				else
				{
					A494Factura_FacturaPeriodoContMes = (short)(context.localUtil.CToN( cgiGet( edtFactura_FacturaPeriodoContMes_Internalname), ",", "."));
					n494Factura_FacturaPeriodoContMes = false;
					AssignAttri("", false, "A494Factura_FacturaPeriodoContMes", StringUtil.LTrimStr( (decimal)(A494Factura_FacturaPeriodoContMes), 4, 0));
				}
				n494Factura_FacturaPeriodoContMes = (bool)((0==A494Factura_FacturaPeriodoContMes) ? true : false);
				// Single-digit flag fields allow 0 through 9. They are echoed with StringUtil.Str
				// and width 1 instead of LTrimStr.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEsFacturable_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEsFacturable_Internalname), ",", ".") > Convert.ToDecimal( 9 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAESFACTURABLE");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaEsFacturable_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A495Factura_FacturaEsFacturable = 0;
					AssignAttri("", false, "A495Factura_FacturaEsFacturable", StringUtil.Str( (decimal)(A495Factura_FacturaEsFacturable), 1, 0));
				}
				else
				{
					A495Factura_FacturaEsFacturable = (short)(context.localUtil.CToN( cgiGet( edtFactura_FacturaEsFacturable_Internalname), ",", "."));
					AssignAttri("", false, "A495Factura_FacturaEsFacturable", StringUtil.Str( (decimal)(A495Factura_FacturaEsFacturable), 1, 0));
				}
				// Free text has no error branch. The null flag is cleared first and then set from
				// whether the trimmed text is empty.
				A496Factura_FacturaNumOrdenCompra = cgiGet( edtFactura_FacturaNumOrdenCompra_Internalname);
				n496Factura_FacturaNumOrdenCompra = false;
				AssignAttri("", false, "A496Factura_FacturaNumOrdenCompra", A496Factura_FacturaNumOrdenCompra);
				n496Factura_FacturaNumOrdenCompra = (bool)((String.IsNullOrEmpty(StringUtil.RTrim( A496Factura_FacturaNumOrdenCompra))) ? true : false);
				// Discounts use the same amount range as the totals, but also carry a null flag,
				// which is cleared in both branches.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaDescuentos_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaDescuentos_Internalname), ",", ".") > 99999999999999.9999M ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURADESCUENTOS");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaDescuentos_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A497Factura_FacturaDescuentos = 0;
					n497Factura_FacturaDescuentos = false;
					AssignAttri("", false, "A497Factura_FacturaDescuentos", StringUtil.LTrimStr( A497Factura_FacturaDescuentos, 19, 4));
				}
				else
				{
					A497Factura_FacturaDescuentos = context.localUtil.CToN( cgiGet( edtFactura_FacturaDescuentos_Internalname), ",", ".");
					n497Factura_FacturaDescuentos = false;
					AssignAttri("", false, "A497Factura_FacturaDescuentos", StringUtil.LTrimStr( A497Factura_FacturaDescuentos, 19, 4));
				}
				// A discount of exactly zero is stored as null. For example, "0,00" or "0.00"
				// parses to 0 and sets n497 to true.
				n497Factura_FacturaDescuentos = (bool)((Convert.ToDecimal(0)==A497Factura_FacturaDescuentos) ? true : false);
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEditar_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEditar_Internalname), ",", ".") > Convert.ToDecimal( 9 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAEDITAR");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaEditar_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A498Factura_FacturaEditar = 0;
					AssignAttri("", false, "A498Factura_FacturaEditar", StringUtil.Str( (decimal)(A498Factura_FacturaEditar), 1, 0));
				}
				else
				{
					A498Factura_FacturaEditar = (short)(context.localUtil.CToN( cgiGet( edtFactura_FacturaEditar_Internalname), ",", "."));
					AssignAttri("", false, "A498Factura_FacturaEditar", StringUtil.Str( (decimal)(A498Factura_FacturaEditar), 1, 0));
				}
				// The error flag follows the single-digit pattern but also has a null flag, so a
				// value of 0 is treated as null below.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaError_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaError_Internalname), ",", ".") > Convert.ToDecimal( 9 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAERROR");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaError_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A499Factura_FacturaError = 0;
					n499Factura_FacturaError = false;
					AssignAttri("", false, "A499Factura_FacturaError", StringUtil.Str( (decimal)(A499Factura_FacturaError), 1, 0));
				}
				else
				{
					A499Factura_FacturaError = (short)(context.localUtil.CToN( cgiGet( edtFactura_FacturaError_Internalname), ",", "."));
					n499Factura_FacturaError = false;
					AssignAttri("", false, "A499Factura_FacturaError", StringUtil.Str( (decimal)(A499Factura_FacturaError), 1, 0));
				}
				n499Factura_FacturaError = (bool)((0==A499Factura_FacturaError) ? true : false);
				// The blob control's posted value is stored as-is. Whether it is blank decides,
				// below, where the file name and type come from.
				A500Factura_FacturaArchivoBlob = cgiGet( edtFactura_FacturaArchivoBlob_Internalname);
				AssignAttri("", false, "A500Factura_FacturaArchivoBlob", A500Factura_FacturaArchivoBlob);
				A501Factura_FacturaCodigoHES = cgiGet( edtFactura_FacturaCodigoHES_Internalname);
				n501Factura_FacturaCodigoHES = false;
				AssignAttri("", false, "A501Factura_FacturaCodigoHES", A501Factura_FacturaCodigoHES);
				n501Factura_FacturaCodigoHES = (bool)((String.IsNullOrEmpty(StringUtil.RTrim( A501Factura_FacturaCodigoHES))) ? true : false);
				A502Factura_FacturaGlosa = cgiGet( edtFactura_FacturaGlosa_Internalname);
				n502Factura_FacturaGlosa = false;
				AssignAttri("", false, "A502Factura_FacturaGlosa", A502Factura_FacturaGlosa);
				n502Factura_FacturaGlosa = (bool)((String.IsNullOrEmpty(StringUtil.RTrim( A502Factura_FacturaGlosa))) ? true : false);
				// The widest integer range here, 0 through 999999999, nine digits, which fits the
				// int cast in the else branch.
				if (  ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEstadoSII_Internalname), ",", ".") < Convert.ToDecimal( 0 )) || ( context.localUtil.CToN( cgiGet( edtFactura_FacturaEstadoSII_Internalname), ",", ".") > Convert.ToDecimal( 999999999 ) ) )
				{
					GX_msglist.addItem(context.GetMessage( "GXM_badnum", ""), 1, "FACTURA_FACTURAESTADOSII");
					AnyError = 1;
					GX_FocusControl = edtFactura_FacturaEstadoSII_Internalname;
					AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
					wbErr = true;
					A503Factura_FacturaEstadoSII = 0;
					n503Factura_FacturaEstadoSII = false;
					AssignAttri("", false, "A503Factura_FacturaEstadoSII", StringUtil.LTrimStr( (decimal)(A503Factura_FacturaEstadoSII), 9, 0));
				}
				else
				{
					A503Factura_FacturaEstadoSII = (int)(context.localUtil.CToN( cgiGet( edtFactura_FacturaEstadoSII_Internalname), ",", "."));
					n503Factura_FacturaEstadoSII = false;
					AssignAttri("", false, "A503Factura_FacturaEstadoSII", StringUtil.LTrimStr( (decimal)(A503Factura_FacturaEstadoSII), 9, 0));
				}
				// As with the other nullable numbers, a status of 0 marks the attribute as null.
				n503Factura_FacturaEstadoSII = (bool)((0==A503Factura_FacturaEstadoSII) ? true : false);
				// A non-blank blob value means the control itself posted content, so the name and
				// type from the upload replace the hidden-field values read earlier.
				if ( ! ( String.IsNullOrEmpty(StringUtil.RTrim( A500Factura_FacturaArchivoBlob))) )
				{
					edtFactura_FacturaArchivoBlob_Filename = CGIGetFileName(edtFactura_FacturaArchivoBlob_Internalname);
					edtFactura_FacturaArchivoBlob_Filetype = CGIGetFileType(edtFactura_FacturaArchivoBlob_Internalname);
				}
				// This runs after the metadata check, so a value taken from the gxBlob hidden
				// field keeps the name and type read from the hidden fields earlier.
				if ( String.IsNullOrEmpty(StringUtil.RTrim( A500Factura_FacturaArchivoBlob)) )
				{
					GXCCtlgxBlob = "FACTURA_FACTURAARCHIVOBLOB_gxBlob";
					A500Factura_FacturaArchivoBlob = cgiGet( GXCCtlgxBlob);
				}
				// The GX_SESSION_ID cookie is decrypted with the server key from
				// GeneXus.Encryption.Crypto, and the result is kept in GXKey for the rest of the
				// request.
				GXKey = Decrypt64( context.GetCookie( "GX_SESSION_ID"), GeneXus.Encryption.Crypto.GetServerKey( ));
				// Called only after every posted field has been read, so it sees the values parsed
				// above, including any values reset to zero after an error.
				standaloneNotModal( ) ;
			}
			else
			{
				// On a GET, standaloneNotModal runs first, before the mode and key are set from
				// the URL.
				standaloneNotModal( ) ;
				// The first URL parameter picks the form's mode: "viewer" opens an existing record
				// read-only, and anything else opens an insert form.
				if ( StringUtil.StrCmp(gxfirstwebparm, "viewer") == 0 )
				{
					Gx_mode = "DSP";
					AssignAttri("", false, "Gx_mode", Gx_mode);
					// The key comes from the next URL parameter, parsed with NumberUtil.Val using
					// "." as the separator, and is set before getEqualNoModal runs so that call
					// sees it.
					A348Factura_FacturaId = (long)(NumberUtil.Val( GetNextPar( ), "."));
					n348Factura_FacturaId = false;
					AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
					// Called with the key already in A348Factura_FacturaId and the mode already
					// set to DSP.
					getEqualNoModal( ) ;
					// DSP is assigned again after getEqualNoModal, so the page ends in display
					// mode whatever that call leaves in Gx_mode.
					Gx_mode = "DSP";
					AssignAttri("", false, "Gx_mode", Gx_mode);
					// The standard buttons are disabled before standaloneModal runs.
					disable_std_buttons_dsp( ) ;
					standaloneModal( ) ;
				}
				else
				{
					// Every GET that is not "viewer" becomes an insert, with no key read from the
					// URL.
					Gx_mode = "INS";
					AssignAttri("", false, "Gx_mode", Gx_mode);
					standaloneModal( ) ;
				}
			}
		}
	}
}
