/*
 * Serves the Ajax side of an invoice form: two field validators, the event table that maps browser
 * event names to handler methods, and the teardown of database work. Valid_Factura_facturaid loads
 * screen state for the entered key and then sends every A-prefixed attribute back as a visible
 * value and every Z-prefixed one as a hidden field.
 * Valid_Documentotributario_documentotributariocodigo checks the entered code against cursor 14 of
 * pr_sc3 and raises a form error when no row comes back. InitializeDynEvents declares, for each
 * event, the fields sent in and the fields and properties expected back. cleanup closes cursors 1
 * and 14 before any connection.
 */
using System;
using System.Web.UI;
using System.Web.SessionState;
using GeneXus.Utils;
using GeneXus.Http;
using GeneXus.Procedure;
using GeneXus.Application;
using GeneXus.Reorg;
using GeneXus.Resources;
using GeneXus.XML;
using GeneXus.Search;

namespace GeneXus.Programs {
	public partial class factura : GXDataArea, IRequiresSessionState
	{
		/// <summary>
		/// Handler for VALID_FACTURA_FACTURAID; the metadata sends it the key and Gx_mode, and it
		/// answers with the attributes, hidden fields and button states listed in that event's
		/// oparms.
		/// </summary>
		public void Valid_Factura_facturaid( )
		{
			// The flag tied to the key attribute is cleared before the screen is loaded for that
			// key.
			n348Factura_FacturaId = false;
			context.wbHandled = 1;
			// Loading and drawing come first, so every value assigned below reflects the record
			// state those calls leave behind rather than what the browser posted.
			AfterKeyLoadScreen();
			Draw();
			send_integrity_footer_hashes( ) ;
			dynload_actions( ) ;
			AssignAttri("", false, "A363DocumentoTributario_DocumentoTributarioCodigo", A363DocumentoTributario_DocumentoTributarioCodigo);
			AssignAttri("", false, "A480Factura_FacturaFolioTributario", A480Factura_FacturaFolioTributario);
			// Integer attributes are written with NToC at width 10 and no decimals, and LTrim
			// drops the leading padding, so 42 goes out as "42", which fits the picture ZZZZZZZZZ9
			// declared for this field.
			AssignAttri("", false, "A349Factura_EntidadId", StringUtil.LTrim( StringUtil.NToC( (decimal)(A349Factura_EntidadId), 10, 0, ".", "")));
			AssignAttri("", false, "A350Factura_EntidadDireccionId", StringUtil.LTrim( StringUtil.NToC( (decimal)(A350Factura_EntidadDireccionId), 10, 0, ".", "")));
			// Date-times are written as a 10-character date and an 8-character time joined by a
			// space, with "/" and ":" as separators, which matches the picture 99/99/9999 99:99:99
			// in the event metadata.
			AssignAttri("", false, "A481Factura_FacturaFechaEmision", context.localUtil.TToC( A481Factura_FacturaFechaEmision, 10, 8, 0, 3, "/", ":", " "));
			AssignAttri("", false, "A482Factura_FacturaFechaVencimiento", context.localUtil.TToC( A482Factura_FacturaFechaVencimiento, 10, 8, 0, 3, "/", ":", " "));
			// Amounts use width 19 with 4 decimals, matching ZZZZZZZZZZZZZ9.9999 (14 digits, a
			// point and 4 decimals), so 1234.5 is sent as "1234.5000".
			AssignAttri("", false, "A483Factura_FacturaSubTotalAfecto", StringUtil.LTrim( StringUtil.NToC( A483Factura_FacturaSubTotalAfecto, 19, 4, ".", "")));
			AssignAttri("", false, "A484Factura_FacturaSubTotalExento", StringUtil.LTrim( StringUtil.NToC( A484Factura_FacturaSubTotalExento, 19, 4, ".", "")));
			AssignAttri("", false, "A485Factura_FacturaIVA", StringUtil.LTrim( StringUtil.NToC( A485Factura_FacturaIVA, 19, 4, ".", "")));
			AssignAttri("", false, "A486Factura_FacturaTotal", StringUtil.LTrim( StringUtil.NToC( A486Factura_FacturaTotal, 19, 4, ".", "")));
			// Width 4 with no decimals matches the ZZZ9 picture; the two period fields further
			// down use the same format.
			AssignAttri("", false, "A487Factura_FacturaEstado", StringUtil.LTrim( StringUtil.NToC( (decimal)(A487Factura_FacturaEstado), 4, 0, ".", "")));
			AssignAttri("", false, "A488Factura_FacturaComprobantePago", StringUtil.LTrim( StringUtil.NToC( (decimal)(A488Factura_FacturaComprobantePago), 10, 0, ".", "")));
			AssignAttri("", false, "A489Factura_FacturaSubTotalAfectoOrigen", StringUtil.LTrim( StringUtil.NToC( A489Factura_FacturaSubTotalAfectoOrigen, 19, 4, ".", "")));
			AssignAttri("", false, "A490Factura_FacturaSubTotalExentoOrigen", StringUtil.LTrim( StringUtil.NToC( A490Factura_FacturaSubTotalExentoOrigen, 19, 4, ".", "")));
			AssignAttri("", false, "A491Factura_FacturaIVAOrigen", StringUtil.LTrim( StringUtil.NToC( A491Factura_FacturaIVAOrigen, 19, 4, ".", "")));
			AssignAttri("", false, "A492Factura_FacturaTotalOrigen", StringUtil.LTrim( StringUtil.NToC( A492Factura_FacturaTotalOrigen, 19, 4, ".", "")));
			AssignAttri("", false, "A493Factura_FacturaPeriodoContAno", StringUtil.LTrim( StringUtil.NToC( (decimal)(A493Factura_FacturaPeriodoContAno), 4, 0, ".", "")));
			AssignAttri("", false, "A494Factura_FacturaPeriodoContMes", StringUtil.LTrim( StringUtil.NToC( (decimal)(A494Factura_FacturaPeriodoContMes), 4, 0, ".", "")));
			// Width 1 matches picture 9, so only a single digit fits; the two single-digit fields
			// further down are written the same way.
			AssignAttri("", false, "A495Factura_FacturaEsFacturable", StringUtil.LTrim( StringUtil.NToC( (decimal)(A495Factura_FacturaEsFacturable), 1, 0, ".", "")));
			AssignAttri("", false, "A496Factura_FacturaNumOrdenCompra", A496Factura_FacturaNumOrdenCompra);
			AssignAttri("", false, "A497Factura_FacturaDescuentos", StringUtil.LTrim( StringUtil.NToC( A497Factura_FacturaDescuentos, 19, 4, ".", "")));
			AssignAttri("", false, "A498Factura_FacturaEditar", StringUtil.LTrim( StringUtil.NToC( (decimal)(A498Factura_FacturaEditar), 1, 0, ".", "")));
			AssignAttri("", false, "A499Factura_FacturaError", StringUtil.LTrim( StringUtil.NToC( (decimal)(A499Factura_FacturaError), 1, 0, ".", "")));
			// The blob is sent as a relative URL the browser can fetch rather than as a server
			// path. Its file type and file name are sent just below so the control can render it.
			AssignAttri("", false, "A500Factura_FacturaArchivoBlob", context.PathToRelativeUrl( A500Factura_FacturaArchivoBlob));
			AssignAttri("", false, "A501Factura_FacturaCodigoHES", A501Factura_FacturaCodigoHES);
			AssignAttri("", false, "A502Factura_FacturaGlosa", A502Factura_FacturaGlosa);
			// Width 9 with no decimals matches ZZZZZZZZ9, one digit shorter than the integer keys
			// above.
			AssignAttri("", false, "A503Factura_FacturaEstadoSII", StringUtil.LTrim( StringUtil.NToC( (decimal)(A503Factura_FacturaEstadoSII), 9, 0, ".", "")));
			// File type and file name go out as properties of the blob control rather than as
			// attributes, matching the ctrl/prop entries in the oparms.
			AssignProp("", false, edtFactura_FacturaArchivoBlob_Internalname, "Filetype", edtFactura_FacturaArchivoBlob_Filetype, true);
			AssignProp("", false, edtFactura_FacturaArchivoBlob_Internalname, "Filename", edtFactura_FacturaArchivoBlob_Filename, true);
			// RTrim removes trailing blanks from the mode before it is sent back into vMODE.
			AssignAttri("", false, "Gx_mode", StringUtil.RTrim( Gx_mode));
			// Each Z-prefixed value is written as a hidden field using the same conversion as its
			// A-prefixed counterpart above, so both sets share one text format.
			GxWebStd.gx_hidden_field( context, "Z348Factura_FacturaId", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z348Factura_FacturaId), 10, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z363DocumentoTributario_DocumentoTributarioCodigo", Z363DocumentoTributario_DocumentoTributarioCodigo);
			GxWebStd.gx_hidden_field( context, "Z480Factura_FacturaFolioTributario", Z480Factura_FacturaFolioTributario);
			GxWebStd.gx_hidden_field( context, "Z349Factura_EntidadId", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z349Factura_EntidadId), 10, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z350Factura_EntidadDireccionId", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z350Factura_EntidadDireccionId), 10, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z481Factura_FacturaFechaEmision", context.localUtil.TToC( Z481Factura_FacturaFechaEmision, 10, 8, 0, 3, "/", ":", " "));
			GxWebStd.gx_hidden_field( context, "Z482Factura_FacturaFechaVencimiento", context.localUtil.TToC( Z482Factura_FacturaFechaVencimiento, 10, 8, 0, 3, "/", ":", " "));
			GxWebStd.gx_hidden_field( context, "Z483Factura_FacturaSubTotalAfecto", StringUtil.LTrim( StringUtil.NToC( Z483Factura_FacturaSubTotalAfecto, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z484Factura_FacturaSubTotalExento", StringUtil.LTrim( StringUtil.NToC( Z484Factura_FacturaSubTotalExento, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z485Factura_FacturaIVA", StringUtil.LTrim( StringUtil.NToC( Z485Factura_FacturaIVA, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z486Factura_FacturaTotal", StringUtil.LTrim( StringUtil.NToC( Z486Factura_FacturaTotal, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z487Factura_FacturaEstado", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z487Factura_FacturaEstado), 4, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z488Factura_FacturaComprobantePago", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z488Factura_FacturaComprobantePago), 10, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z489Factura_FacturaSubTotalAfectoOrigen", StringUtil.LTrim( StringUtil.NToC( Z489Factura_FacturaSubTotalAfectoOrigen, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z490Factura_FacturaSubTotalExentoOrigen", StringUtil.LTrim( StringUtil.NToC( Z490Factura_FacturaSubTotalExentoOrigen, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z491Factura_FacturaIVAOrigen", StringUtil.LTrim( StringUtil.NToC( Z491Factura_FacturaIVAOrigen, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z492Factura_FacturaTotalOrigen", StringUtil.LTrim( StringUtil.NToC( Z492Factura_FacturaTotalOrigen, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z493Factura_FacturaPeriodoContAno", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z493Factura_FacturaPeriodoContAno), 4, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z494Factura_FacturaPeriodoContMes", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z494Factura_FacturaPeriodoContMes), 4, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z495Factura_FacturaEsFacturable", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z495Factura_FacturaEsFacturable), 1, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z496Factura_FacturaNumOrdenCompra", Z496Factura_FacturaNumOrdenCompra);
			GxWebStd.gx_hidden_field( context, "Z497Factura_FacturaDescuentos", StringUtil.LTrim( StringUtil.NToC( Z497Factura_FacturaDescuentos, 19, 4, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z498Factura_FacturaEditar", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z498Factura_FacturaEditar), 1, 0, ".", "")));
			GxWebStd.gx_hidden_field( context, "Z499Factura_FacturaError", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z499Factura_FacturaError), 1, 0, ".", "")));
			// Like the visible blob attribute, the hidden copy is turned into a relative URL and
			// not sent as a server path.
			GxWebStd.gx_hidden_field( context, "Z500Factura_FacturaArchivoBlob", context.PathToRelativeUrl( Z500Factura_FacturaArchivoBlob));
			GxWebStd.gx_hidden_field( context, "Z501Factura_FacturaCodigoHES", Z501Factura_FacturaCodigoHES);
			GxWebStd.gx_hidden_field( context, "Z502Factura_FacturaGlosa", Z502Factura_FacturaGlosa);
			GxWebStd.gx_hidden_field( context, "Z503Factura_FacturaEstadoSII", StringUtil.LTrim( StringUtil.NToC( (decimal)(Z503Factura_FacturaEstadoSII), 9, 0, ".", "")));
			// Both button states are sent as the numeric Enabled value trimmed to text of width 5.
			AssignProp("", false, bttBtn_delete_Internalname, "Enabled", StringUtil.LTrimStr( (decimal)(bttBtn_delete_Enabled), 5, 0), true);
			AssignProp("", false, bttBtn_enter_Internalname, "Enabled", StringUtil.LTrimStr( (decimal)(bttBtn_enter_Enabled), 5, 0), true);
			// Called last, after every hidden field of this response has been written.
			SendCloseFormHiddens( ) ;
		}

		/// <summary>
		/// Handler for VALID_DOCUMENTOTRIBUTARIO_DOCUMENTOTRIBUTARIOCODIGO; its only input is the
		/// code, and it declares no outputs, so its result shows up only as messages and focus.
		/// </summary>
		public void Valid_Documentotributario_documentotributariocodigo( )
		{
			pr_sc3.execute(14, new Object[] {A363DocumentoTributario_DocumentoTributarioCodigo});
			// Status 101 after the execute is treated as no matching row, which the
			// ForeignKeyNotFound message below reports.
			if ( (pr_sc3.getStatus(14) == 101) )
			{
				// The message is tied to the code field, AnyError marks the request as failed, and
				// focus moves to the code's edit control so the user can correct it.
				GX_msglist.addItem("No existe 'DocumentoTributario'.", "ForeignKeyNotFound", 1, "DOCUMENTOTRIBUTARIO_DOCUMENTOTRIBUTARIOCODIGO");
				AnyError = 1;
				GX_FocusControl = edtDocumentoTributario_DocumentoTributarioCodigo_Internalname;
			}
			// The cursor is closed on both paths, found or not, so the next validation starts from
			// a fresh execute.
			pr_sc3.close(14);
			// Runs whether or not the check failed.
			dynload_actions( ) ;
		}

		/// <summary>
		/// Returns true unconditionally.
		/// </summary>
		public override bool SupportAjaxEvent( )
		{
			return true ;
		}

		/// <summary>
		/// Each event is registered in two calls: the first fragment holds the handler name and
		/// iparms and leaves the object open, and the second adds oparms and closes it, so
		/// "{handler:'Refresh',iparms:[]" plus ",oparms:[]}" forms one complete entry.
		/// </summary>
		public override void InitializeDynEvents( )
		{
			// ENTER posts the whole form to UserMainFullajax instead of listing individual inputs.
			setEventMetadata("ENTER","{handler:'UserMainFullajax',iparms:[{postForm:true}]");
			setEventMetadata("ENTER",",oparms:[]}");
			setEventMetadata("REFRESH","{handler:'Refresh',iparms:[]");
			setEventMetadata("REFRESH",",oparms:[]}");
			// Inputs are the key field with picture ZZZZZZZZZ9 and the mode field vMODE with
			// picture @!, which Valid_Factura_facturaid relies on.
			setEventMetadata("VALID_FACTURA_FACTURAID","{handler:'Valid_Factura_facturaid',iparms:[{av:'A348Factura_FacturaId',fld:'FACTURA_FACTURAID',pic:'ZZZZZZZZZ9'},{av:'Gx_mode',fld:'vMODE',pic:'@!'}]");
			// This list has to stay in step with the handler: each AssignAttri, AssignProp and
			// hidden field written in Valid_Factura_facturaid has a matching entry here, and the Z
			// entries carry only an av name with no field.
			setEventMetadata("VALID_FACTURA_FACTURAID",",oparms:[{av:'A363DocumentoTributario_DocumentoTributarioCodigo',fld:'DOCUMENTOTRIBUTARIO_DOCUMENTOTRIBUTARIOCODIGO',pic:''},{av:'A480Factura_FacturaFolioTributario',fld:'FACTURA_FACTURAFOLIOTRIBUTARIO',pic:''},{av:'A349Factura_EntidadId',fld:'FACTURA_ENTIDADID',pic:'ZZZZZZZZZ9'},{av:'A350Factura_EntidadDireccionId',fld:'FACTURA_ENTIDADDIRECCIONID',pic:'ZZZZZZZZZ9'},{av:'A481Factura_FacturaFechaEmision',fld:'FACTURA_FACTURAFECHAEMISION',pic:'99/99/9999 99:99:99'},{av:'A482Factura_FacturaFechaVencimiento',fld:'FACTURA_FACTURAFECHAVENCIMIENTO',pic:'99/99/9999 99:99:99'},{av:'A483Factura_FacturaSubTotalAfecto',fld:'FACTURA_FACTURASUBTOTALAFECTO',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A484Factura_FacturaSubTotalExento',fld:'FACTURA_FACTURASUBTOTALEXENTO',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A485Factura_FacturaIVA',fld:'FACTURA_FACTURAIVA',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A486Factura_FacturaTotal',fld:'FACTURA_FACTURATOTAL',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A487Factura_FacturaEstado',fld:'FACTURA_FACTURAESTADO',pic:'ZZZ9'},{av:'A488Factura_FacturaComprobantePago',fld:'FACTURA_FACTURACOMPROBANTEPAGO',pic:'ZZZZZZZZZ9'},{av:'A489Factura_FacturaSubTotalAfectoOrigen',fld:'FACTURA_FACTURASUBTOTALAFECTOORIGEN',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A490Factura_FacturaSubTotalExentoOrigen',fld:'FACTURA_FACTURASUBTOTALEXENTOORIGEN',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A491Factura_FacturaIVAOrigen',fld:'FACTURA_FACTURAIVAORIGEN',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A492Factura_FacturaTotalOrigen',fld:'FACTURA_FACTURATOTALORIGEN',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A493Factura_FacturaPeriodoContAno',fld:'FACTURA_FACTURAPERIODOCONTANO',pic:'ZZZ9'},{av:'A494Factura_FacturaPeriodoContMes',fld:'FACTURA_FACTURAPERIODOCONTMES',pic:'ZZZ9'},{av:'A495Factura_FacturaEsFacturable',fld:'FACTURA_FACTURAESFACTURABLE',pic:'9'},{av:'A496Factura_FacturaNumOrdenCompra',fld:'FACTURA_FACTURANUMORDENCOMPRA',pic:''},{av:'A497Factura_FacturaDescuentos',fld:'FACTURA_FACTURADESCUENTOS',pic:'ZZZZZZZZZZZZZ9.9999'},{av:'A498Factura_FacturaEditar',fld:'FACTURA_FACTURAEDITAR',pic:'9'},{av:'A499Factura_FacturaError',fld:'FACTURA_FACTURAERROR',pic:'9'},{av:'A500Factura_FacturaArchivoBlob',fld:'FACTURA_FACTURAARCHIVOBLOB',pic:''},{av:'A501Factura_FacturaCodigoHES',fld:'FACTURA_FACTURACODIGOHES',pic:''},{av:'A502Factura_FacturaGlosa',fld:'FACTURA_FACTURAGLOSA',pic:''},{av:'A503Factura_FacturaEstadoSII',fld:'FACTURA_FACTURAESTADOSII',pic:'ZZZZZZZZ9'},{av:'edtFactura_FacturaArchivoBlob_Filetype',ctrl:'FACTURA_FACTURAARCHIVOBLOB',prop:'Filetype'},{av:'edtFactura_FacturaArchivoBlob_Filename',ctrl:'FACTURA_FACTURAARCHIVOBLOB',prop:'Filename'},{av:'Gx_mode',fld:'vMODE',pic:'@!'},{av:'Z348Factura_FacturaId'},{av:'Z363DocumentoTributario_DocumentoTributarioCodigo'},{av:'Z480Factura_FacturaFolioTributario'},{av:'Z349Factura_EntidadId'},{av:'Z350Factura_EntidadDireccionId'},{av:'Z481Factura_FacturaFechaEmision'},{av:'Z482Factura_FacturaFechaVencimiento'},{av:'Z483Factura_FacturaSubTotalAfecto'},{av:'Z484Factura_FacturaSubTotalExento'},{av:'Z485Factura_FacturaIVA'},{av:'Z486Factura_FacturaTotal'},{av:'Z487Factura_FacturaEstado'},{av:'Z488Factura_FacturaComprobantePago'},{av:'Z489Factura_FacturaSubTotalAfectoOrigen'},{av:'Z490Factura_FacturaSubTotalExentoOrigen'},{av:'Z491Factura_FacturaIVAOrigen'},{av:'Z492Factura_FacturaTotalOrigen'},{av:'Z493Factura_FacturaPeriodoContAno'},{av:'Z494Factura_FacturaPeriodoContMes'},{av:'Z495Factura_FacturaEsFacturable'},{av:'Z496Factura_FacturaNumOrdenCompra'},{av:'Z497Factura_FacturaDescuentos'},{av:'Z498Factura_FacturaEditar'},{av:'Z499Factura_FacturaError'},{av:'Z500Factura_FacturaArchivoBlob'},{av:'Z501Factura_FacturaCodigoHES'},{av:'Z502Factura_FacturaGlosa'},{av:'Z503Factura_FacturaEstadoSII'},{ctrl:'BTN_DELETE',prop:'Enabled'},{ctrl:'BTN_ENTER',prop:'Enabled'}]}");
			// Only the code field is sent, so the validator sees nothing else from the form.
			setEventMetadata("VALID_DOCUMENTOTRIBUTARIO_DOCUMENTOTRIBUTARIOCODIGO","{handler:'Valid_Documentotributario_documentotributariocodigo',iparms:[{av:'A363DocumentoTributario_DocumentoTributarioCodigo',fld:'DOCUMENTOTRIBUTARIO_DOCUMENTOTRIBUTARIOCODIGO',pic:''}]");
			setEventMetadata("VALID_DOCUMENTOTRIBUTARIO_DOCUMENTOTRIBUTARIOCODIGO",",oparms:[]}");
			// Both date validations are declared with empty input and output lists.
			setEventMetadata("VALID_FACTURA_FACTURAFECHAEMISION","{handler:'Valid_Factura_facturafechaemision',iparms:[]");
			setEventMetadata("VALID_FACTURA_FACTURAFECHAEMISION",",oparms:[]}");
			setEventMetadata("VALID_FACTURA_FACTURAFECHAVENCIMIENTO","{handler:'Valid_Factura_facturafechavencimiento',iparms:[]");
			setEventMetadata("VALID_FACTURA_FACTURAFECHAVENCIMIENTO",",oparms:[]}");
		}

		/// <summary>
		/// Buffered output is flushed first, then the cursors are closed, and connections are
		/// closed last.
		/// </summary>
		public override void cleanup( )
		{
			flushBuffer();
			CloseOpenCursors();
			// Only the main object closes the context's connections.
			if ( IsMain )
			{
				context.CloseConnections();
			}
		}

		/// <summary>
		/// Closes cursors 1 and 14 of pr_sc3; cursor 14 is the one the document-code check executes
		/// and also closes after each run.
		/// </summary>
		protected void CloseOpenCursors( )
		{
			pr_sc3.close(1);
			pr_sc3.close(14);
		}
	}

}
