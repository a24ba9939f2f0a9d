/*
 * Resets the factura web form's per-request fields to empty starting values and builds the
 * data-store providers the form reads through. The initialize override sets the fields whose names
 * start with Z, A and ZZ to empty strings or DateTime.MinValue. It also creates the form object
 * and a blob file helper, then allocates one-element arrays that serve as result buffers for
 * statements. Those buffers are passed, grouped by statement, to the pr_sc3 provider, so each must
 * be allocated before that constructor call. Two further providers, pr_sof and pr_default, are
 * built with no buffers.
 */
using GeneXus;
using System;
using GeneXus.Data;
using GeneXus.Data.NTier;
using GeneXus.Application;
using GeneXus.Procedure;
using GeneXus.Utils;
using GeneXus.Web;
using GeneXus.Http;
namespace GeneXus.Programs
{
	public partial class factura : GeneXus.Http.GXDataArea, System.Web.SessionState.IRequiresSessionState
	{
		/// <summary>
		/// The method is a straight run of assignments with no branches or input. Its one ordering
		/// rule is that every T000Z buffer field must be assigned before the pr_sc3 constructor
		/// builds its argument list, because a field still unassigned at that point would be passed
		/// as null.
		/// </summary>
		public override void initialize( )
		{
			// Text fields are set to "" rather than left null, so later string operations on them
			// need no null check.
			sPrefix = "";
			// These Z-prefixed fields cover the same column numbers (480, 481, 482, 496, 501, 502,
			// 363) as the A-prefixed and ZZ-prefixed fields reset further down. Each set gets
			// identical starting values: "" for text and DateTime.MinValue for dates.
			Z480Factura_FacturaFolioTributario = "";
			Z481Factura_FacturaFechaEmision = DateTime.MinValue;
			Z482Factura_FacturaFechaVencimiento = DateTime.MinValue;
			Z496Factura_FacturaNumOrdenCompra = "";
			Z501Factura_FacturaCodigoHES = "";
			Z502Factura_FacturaGlosa = "";
			Z363DocumentoTributario_DocumentoTributarioCodigo = "";
			// Command-buffer and web-parameter strings are cleared so a new call to initialize
			// starts without text from an earlier call.
			scmdbuf = "";
			gxfirstwebparm = "";
			gxfirstwebparm_bkp = "";
			// A363 is reset here, apart from the other A fields, but it gets the same "" start
			// value as Z363 above.
			A363DocumentoTributario_DocumentoTributarioCodigo = "";
			GXKey = "";
			PreviousTooltip = "";
			PreviousCaption = "";
			// A new GXWebForm is created on every call to initialize, so no form object from an
			// earlier call is reused.
			Form = new GXWebForm();
			GX_FocusControl = "";
			lblTitle_Jsonclick = "";
			TempTags = "";
			ClassString = "";
			StyleString = "";
			bttBtn_first_Jsonclick = "";
			bttBtn_previous_Jsonclick = "";
			bttBtn_next_Jsonclick = "";
			bttBtn_last_Jsonclick = "";
			bttBtn_select_Jsonclick = "";
			// A fields for columns 480, 481, 482 and 496 take the same values as their Z
			// counterparts, so the two sets start out equal.
			A480Factura_FacturaFolioTributario = "";
			A481Factura_FacturaFechaEmision = DateTime.MinValue;
			A482Factura_FacturaFechaVencimiento = DateTime.MinValue;
			A496Factura_FacturaNumOrdenCompra = "";
			// The blob file helper is rooted at context.GetPhysicalPath(), so context must already
			// be set when initialize runs.
			gxblobfileaux = new GxFile(context.GetPhysicalPath());
			// The blob column 500 is held as a string, so its start value is "" like the other
			// text columns.
			A500Factura_FacturaArchivoBlob = "";
			A501Factura_FacturaCodigoHES = "";
			A502Factura_FacturaGlosa = "";
			bttBtn_enter_Jsonclick = "";
			bttBtn_cancel_Jsonclick = "";
			bttBtn_delete_Jsonclick = "";
			// Gx_mode starts as "", the same as every other string field reset in this method.
			Gx_mode = "";
			GXCCtlgxBlob = "";
			// Event-parsing strings (event name, grid id, row id, event type) are cleared together
			// because each request parses them again.
			sEvt = "";
			EvtGridId = "";
			EvtRowId = "";
			sEvtType = "";
			// Z500 is reset apart from the other Z fields, but with the same "" value as A500.
			Z500Factura_FacturaArchivoBlob = "";
			// Every T000Z array holds exactly one element. Numeric ones such as new decimal[1]
			// start at 0, and the rest are seeded explicitly with false, "" or DateTime.MinValue.
			// For example, T000Z5_A483 holds 0m until a statement fills it.
			T000Z5_A348Factura_FacturaId = new long[1] ;
			// Each n-prefixed bool buffer shares its number with an A buffer. In the provider
			// list, buffers 493, 494, 496, 497, 499, 501, 502 and 503 have their bool placed
			// directly after the matching value.
			T000Z5_n348Factura_FacturaId = new bool[] {false} ;
			T000Z5_A480Factura_FacturaFolioTributario = new string[] {""} ;
			T000Z5_A349Factura_EntidadId = new long[1] ;
			T000Z5_A350Factura_EntidadDireccionId = new long[1] ;
			T000Z5_A481Factura_FacturaFechaEmision = new DateTime[] {DateTime.MinValue} ;
			T000Z5_A482Factura_FacturaFechaVencimiento = new DateTime[] {DateTime.MinValue} ;
			T000Z5_A483Factura_FacturaSubTotalAfecto = new decimal[1] ;
			T000Z5_A484Factura_FacturaSubTotalExento = new decimal[1] ;
			T000Z5_A485Factura_FacturaIVA = new decimal[1] ;
			T000Z5_A486Factura_FacturaTotal = new decimal[1] ;
			T000Z5_A487Factura_FacturaEstado = new short[1] ;
			T000Z5_A488Factura_FacturaComprobantePago = new long[1] ;
			T000Z5_A489Factura_FacturaSubTotalAfectoOrigen = new decimal[1] ;
			T000Z5_A490Factura_FacturaSubTotalExentoOrigen = new decimal[1] ;
			T000Z5_A491Factura_FacturaIVAOrigen = new decimal[1] ;
			T000Z5_A492Factura_FacturaTotalOrigen = new decimal[1] ;
			T000Z5_A493Factura_FacturaPeriodoContAno = new short[1] ;
			T000Z5_n493Factura_FacturaPeriodoContAno = new bool[] {false} ;
			T000Z5_A494Factura_FacturaPeriodoContMes = new short[1] ;
			T000Z5_n494Factura_FacturaPeriodoContMes = new bool[] {false} ;
			T000Z5_A495Factura_FacturaEsFacturable = new short[1] ;
			T000Z5_A496Factura_FacturaNumOrdenCompra = new string[] {""} ;
			T000Z5_n496Factura_FacturaNumOrdenCompra = new bool[] {false} ;
			T000Z5_A497Factura_FacturaDescuentos = new decimal[1] ;
			T000Z5_n497Factura_FacturaDescuentos = new bool[] {false} ;
			T000Z5_A498Factura_FacturaEditar = new short[1] ;
			T000Z5_A499Factura_FacturaError = new short[1] ;
			T000Z5_n499Factura_FacturaError = new bool[] {false} ;
			T000Z5_A501Factura_FacturaCodigoHES = new string[] {""} ;
			T000Z5_n501Factura_FacturaCodigoHES = new bool[] {false} ;
			T000Z5_A502Factura_FacturaGlosa = new string[] {""} ;
			T000Z5_n502Factura_FacturaGlosa = new bool[] {false} ;
			T000Z5_A503Factura_FacturaEstadoSII = new int[1] ;
			T000Z5_n503Factura_FacturaEstadoSII = new bool[] {false} ;
			T000Z5_A363DocumentoTributario_DocumentoTributarioCodigo = new string[] {""} ;
			T000Z5_A500Factura_FacturaArchivoBlob = new string[] {""} ;
			// T000Z4 and T000Z6 each bind a single text column (363), matching the one-item
			// entries in the provider list.
			T000Z4_A363DocumentoTributario_DocumentoTributarioCodigo = new string[] {""} ;
			T000Z6_A363DocumentoTributario_DocumentoTributarioCodigo = new string[] {""} ;
			// T000Z7 binds only the long id column 348.
			T000Z7_A348Factura_FacturaId = new long[1] ;
			T000Z7_n348Factura_FacturaId = new bool[] {false} ;
			// The T000Z3 group has the same 36-buffer layout and types as T000Z5 and T000Z2, so
			// the three can be read column for column in the same order.
			T000Z3_A348Factura_FacturaId = new long[1] ;
			T000Z3_n348Factura_FacturaId = new bool[] {false} ;
			T000Z3_A480Factura_FacturaFolioTributario = new string[] {""} ;
			T000Z3_A349Factura_EntidadId = new long[1] ;
			T000Z3_A350Factura_EntidadDireccionId = new long[1] ;
			T000Z3_A481Factura_FacturaFechaEmision = new DateTime[] {DateTime.MinValue} ;
			T000Z3_A482Factura_FacturaFechaVencimiento = new DateTime[] {DateTime.MinValue} ;
			T000Z3_A483Factura_FacturaSubTotalAfecto = new decimal[1] ;
			T000Z3_A484Factura_FacturaSubTotalExento = new decimal[1] ;
			T000Z3_A485Factura_FacturaIVA = new decimal[1] ;
			T000Z3_A486Factura_FacturaTotal = new decimal[1] ;
			T000Z3_A487Factura_FacturaEstado = new short[1] ;
			T000Z3_A488Factura_FacturaComprobantePago = new long[1] ;
			T000Z3_A489Factura_FacturaSubTotalAfectoOrigen = new decimal[1] ;
			T000Z3_A490Factura_FacturaSubTotalExentoOrigen = new decimal[1] ;
			T000Z3_A491Factura_FacturaIVAOrigen = new decimal[1] ;
			T000Z3_A492Factura_FacturaTotalOrigen = new decimal[1] ;
			T000Z3_A493Factura_FacturaPeriodoContAno = new short[1] ;
			T000Z3_n493Factura_FacturaPeriodoContAno = new bool[] {false} ;
			T000Z3_A494Factura_FacturaPeriodoContMes = new short[1] ;
			T000Z3_n494Factura_FacturaPeriodoContMes = new bool[] {false} ;
			T000Z3_A495Factura_FacturaEsFacturable = new short[1] ;
			T000Z3_A496Factura_FacturaNumOrdenCompra = new string[] {""} ;
			T000Z3_n496Factura_FacturaNumOrdenCompra = new bool[] {false} ;
			T000Z3_A497Factura_FacturaDescuentos = new decimal[1] ;
			T000Z3_n497Factura_FacturaDescuentos = new bool[] {false} ;
			T000Z3_A498Factura_FacturaEditar = new short[1] ;
			T000Z3_A499Factura_FacturaError = new short[1] ;
			T000Z3_n499Factura_FacturaError = new bool[] {false} ;
			T000Z3_A501Factura_FacturaCodigoHES = new string[] {""} ;
			T000Z3_n501Factura_FacturaCodigoHES = new bool[] {false} ;
			T000Z3_A502Factura_FacturaGlosa = new string[] {""} ;
			T000Z3_n502Factura_FacturaGlosa = new bool[] {false} ;
			T000Z3_A503Factura_FacturaEstadoSII = new int[1] ;
			T000Z3_n503Factura_FacturaEstadoSII = new bool[] {false} ;
			T000Z3_A363DocumentoTributario_DocumentoTributarioCodigo = new string[] {""} ;
			T000Z3_A500Factura_FacturaArchivoBlob = new string[] {""} ;
			// sMode40 is reset to "" before any statement runs.
			sMode40 = "";
			// T000Z8 and T000Z9 are id-only groups like T000Z7, each giving one long buffer to its
			// provider entry.
			T000Z8_A348Factura_FacturaId = new long[1] ;
			T000Z8_n348Factura_FacturaId = new bool[] {false} ;
			T000Z9_A348Factura_FacturaId = new long[1] ;
			T000Z9_n348Factura_FacturaId = new bool[] {false} ;
			// The T000Z2 group is listed first in the pr_sc3 argument, at index 0.
			T000Z2_A348Factura_FacturaId = new long[1] ;
			T000Z2_n348Factura_FacturaId = new bool[] {false} ;
			T000Z2_A480Factura_FacturaFolioTributario = new string[] {""} ;
			T000Z2_A349Factura_EntidadId = new long[1] ;
			T000Z2_A350Factura_EntidadDireccionId = new long[1] ;
			T000Z2_A481Factura_FacturaFechaEmision = new DateTime[] {DateTime.MinValue} ;
			T000Z2_A482Factura_FacturaFechaVencimiento = new DateTime[] {DateTime.MinValue} ;
			T000Z2_A483Factura_FacturaSubTotalAfecto = new decimal[1] ;
			T000Z2_A484Factura_FacturaSubTotalExento = new decimal[1] ;
			T000Z2_A485Factura_FacturaIVA = new decimal[1] ;
			T000Z2_A486Factura_FacturaTotal = new decimal[1] ;
			T000Z2_A487Factura_FacturaEstado = new short[1] ;
			T000Z2_A488Factura_FacturaComprobantePago = new long[1] ;
			T000Z2_A489Factura_FacturaSubTotalAfectoOrigen = new decimal[1] ;
			T000Z2_A490Factura_FacturaSubTotalExentoOrigen = new decimal[1] ;
			T000Z2_A491Factura_FacturaIVAOrigen = new decimal[1] ;
			T000Z2_A492Factura_FacturaTotalOrigen = new decimal[1] ;
			T000Z2_A493Factura_FacturaPeriodoContAno = new short[1] ;
			T000Z2_n493Factura_FacturaPeriodoContAno = new bool[] {false} ;
			T000Z2_A494Factura_FacturaPeriodoContMes = new short[1] ;
			T000Z2_n494Factura_FacturaPeriodoContMes = new bool[] {false} ;
			T000Z2_A495Factura_FacturaEsFacturable = new short[1] ;
			T000Z2_A496Factura_FacturaNumOrdenCompra = new string[] {""} ;
			T000Z2_n496Factura_FacturaNumOrdenCompra = new bool[] {false} ;
			T000Z2_A497Factura_FacturaDescuentos = new decimal[1] ;
			T000Z2_n497Factura_FacturaDescuentos = new bool[] {false} ;
			T000Z2_A498Factura_FacturaEditar = new short[1] ;
			T000Z2_A499Factura_FacturaError = new short[1] ;
			T000Z2_n499Factura_FacturaError = new bool[] {false} ;
			T000Z2_A501Factura_FacturaCodigoHES = new string[] {""} ;
			T000Z2_n501Factura_FacturaCodigoHES = new bool[] {false} ;
			T000Z2_A502Factura_FacturaGlosa = new string[] {""} ;
			T000Z2_n502Factura_FacturaGlosa = new bool[] {false} ;
			T000Z2_A503Factura_FacturaEstadoSII = new int[1] ;
			T000Z2_n503Factura_FacturaEstadoSII = new bool[] {false} ;
			T000Z2_A363DocumentoTributario_DocumentoTributarioCodigo = new string[] {""} ;
			T000Z2_A500Factura_FacturaArchivoBlob = new string[] {""} ;
			// T000Z10 is the last id-only group before the three entries in the provider list that
			// bind no buffers.
			T000Z10_A348Factura_FacturaId = new long[1] ;
			T000Z10_n348Factura_FacturaId = new bool[] {false} ;
			// T000Z14 binds a single long column numbered 359. It is the only buffer here outside
			// the 348–503 and 363 column numbers.
			T000Z14_A359TesoreriaPago_TesoreriaPagoFolio = new long[1] ;
			// T000Z15 is a single long buffer for column 348, like T000Z7 through T000Z10.
			T000Z15_A348Factura_FacturaId = new long[1] ;
			T000Z15_n348Factura_FacturaId = new bool[] {false} ;
			// Page-building strings (dynamic URL, form process, body style) start empty.
			sDynURL = "";
			FormProcess = "";
			bodyStyle = "";
			// The ZZ-prefixed fields reuse the Z and A column numbers, including 500, and get the
			// same "" and DateTime.MinValue values.
			ZZ363DocumentoTributario_DocumentoTributarioCodigo = "";
			ZZ480Factura_FacturaFolioTributario = "";
			ZZ481Factura_FacturaFechaEmision = DateTime.MinValue;
			ZZ482Factura_FacturaFechaVencimiento = DateTime.MinValue;
			ZZ496Factura_FacturaNumOrdenCompra = "";
			ZZ500Factura_FacturaArchivoBlob = "";
			ZZ501Factura_FacturaCodigoHES = "";
			ZZ502Factura_FacturaGlosa = "";
			// T000Z16 is the last buffer allocated and fills the last entry of the pr_sc3
			// argument.
			T000Z16_A363DocumentoTributario_DocumentoTributarioCodigo = new string[] {""} ;
			// The Object[][] has 15 entries, and the entry at zero-based index i holds the buffers
			// of group T000Z(i+2). For example, index 0 is T000Z2, index 12 is T000Z14, and
			// indices 9 to 11 are empty arrays that bind no buffer. Nothing but position ties an
			// entry to its group here. Inserting or moving an entry, or a buffer inside an entry,
			// therefore shifts every pairing after it.
			pr_sc3 = new DataStoreProvider(this.context, new GeneXus.Programs.factura__sc3(), new Object[][] {
				new Object[] {T000Z2_A348Factura_FacturaId, T000Z2_A480Factura_FacturaFolioTributario, T000Z2_A349Factura_EntidadId, T000Z2_A350Factura_EntidadDireccionId, T000Z2_A481Factura_FacturaFechaEmision, T000Z2_A482Factura_FacturaFechaVencimiento, T000Z2_A483Factura_FacturaSubTotalAfecto, T000Z2_A484Factura_FacturaSubTotalExento, T000Z2_A485Factura_FacturaIVA, T000Z2_A486Factura_FacturaTotal, 
				T000Z2_A487Factura_FacturaEstado, T000Z2_A488Factura_FacturaComprobantePago, T000Z2_A489Factura_FacturaSubTotalAfectoOrigen, T000Z2_A490Factura_FacturaSubTotalExentoOrigen, T000Z2_A491Factura_FacturaIVAOrigen, T000Z2_A492Factura_FacturaTotalOrigen, T000Z2_A493Factura_FacturaPeriodoContAno, T000Z2_n493Factura_FacturaPeriodoContAno, T000Z2_A494Factura_FacturaPeriodoContMes, T000Z2_n494Factura_FacturaPeriodoContMes, 
				T000Z2_A495Factura_FacturaEsFacturable, T000Z2_A496Factura_FacturaNumOrdenCompra, T000Z2_n496Factura_FacturaNumOrdenCompra, T000Z2_A497Factura_FacturaDescuentos, T000Z2_n497Factura_FacturaDescuentos, T000Z2_A498Factura_FacturaEditar, T000Z2_A499Factura_FacturaError, T000Z2_n499Factura_FacturaError, T000Z2_A501Factura_FacturaCodigoHES, T000Z2_n501Factura_FacturaCodigoHES, 
				T000Z2_A502Factura_FacturaGlosa, T000Z2_n502Factura_FacturaGlosa, T000Z2_A503Factura_FacturaEstadoSII, T000Z2_n503Factura_FacturaEstadoSII, T000Z2_A363DocumentoTributario_DocumentoTributarioCodigo, T000Z2_A500Factura_FacturaArchivoBlob
				}
				, new Object[] {
				T000Z3_A348Factura_FacturaId, T000Z3_A480Factura_FacturaFolioTributario, T000Z3_A349Factura_EntidadId, T000Z3_A350Factura_EntidadDireccionId, T000Z3_A481Factura_FacturaFechaEmision, T000Z3_A482Factura_FacturaFechaVencimiento, T000Z3_A483Factura_FacturaSubTotalAfecto, T000Z3_A484Factura_FacturaSubTotalExento, T000Z3_A485Factura_FacturaIVA, T000Z3_A486Factura_FacturaTotal, 
				T000Z3_A487Factura_FacturaEstado, T000Z3_A488Factura_FacturaComprobantePago, T000Z3_A489Factura_FacturaSubTotalAfectoOrigen, T000Z3_A490Factura_FacturaSubTotalExentoOrigen, T000Z3_A491Factura_FacturaIVAOrigen, T000Z3_A492Factura_FacturaTotalOrigen, T000Z3_A493Factura_FacturaPeriodoContAno, T000Z3_n493Factura_FacturaPeriodoContAno, T000Z3_A494Factura_FacturaPeriodoContMes, T000Z3_n494Factura_FacturaPeriodoContMes, 
				T000Z3_A495Factura_FacturaEsFacturable, T000Z3_A496Factura_FacturaNumOrdenCompra, T000Z3_n496Factura_FacturaNumOrdenCompra, T000Z3_A497Factura_FacturaDescuentos, T000Z3_n497Factura_FacturaDescuentos, T000Z3_A498Factura_FacturaEditar, T000Z3_A499Factura_FacturaError, T000Z3_n499Factura_FacturaError, T000Z3_A501Factura_FacturaCodigoHES, T000Z3_n501Factura_FacturaCodigoHES, 
				T000Z3_A502Factura_FacturaGlosa, T000Z3_n502Factura_FacturaGlosa, T000Z3_A503Factura_FacturaEstadoSII, T000Z3_n503Factura_FacturaEstadoSII, T000Z3_A363DocumentoTributario_DocumentoTributarioCodigo, T000Z3_A500Factura_FacturaArchivoBlob
				}
				, new Object[] {
				T000Z4_A363DocumentoTributario_DocumentoTributarioCodigo
				}
				, new Object[] {
				T000Z5_A348Factura_FacturaId, T000Z5_A480Factura_FacturaFolioTributario, T000Z5_A349Factura_EntidadId, T000Z5_A350Factura_EntidadDireccionId, T000Z5_A481Factura_FacturaFechaEmision, T000Z5_A482Factura_FacturaFechaVencimiento, T000Z5_A483Factura_FacturaSubTotalAfecto, T000Z5_A484Factura_FacturaSubTotalExento, T000Z5_A485Factura_FacturaIVA, T000Z5_A486Factura_FacturaTotal, 
				T000Z5_A487Factura_FacturaEstado, T000Z5_A488Factura_FacturaComprobantePago, T000Z5_A489Factura_FacturaSubTotalAfectoOrigen, T000Z5_A490Factura_FacturaSubTotalExentoOrigen, T000Z5_A491Factura_FacturaIVAOrigen, T000Z5_A492Factura_FacturaTotalOrigen, T000Z5_A493Factura_FacturaPeriodoContAno, T000Z5_n493Factura_FacturaPeriodoContAno, T000Z5_A494Factura_FacturaPeriodoContMes, T000Z5_n494Factura_FacturaPeriodoContMes, 
				T000Z5_A495Factura_FacturaEsFacturable, T000Z5_A496Factura_FacturaNumOrdenCompra, T000Z5_n496Factura_FacturaNumOrdenCompra, T000Z5_A497Factura_FacturaDescuentos, T000Z5_n497Factura_FacturaDescuentos, T000Z5_A498Factura_FacturaEditar, T000Z5_A499Factura_FacturaError, T000Z5_n499Factura_FacturaError, T000Z5_A501Factura_FacturaCodigoHES, T000Z5_n501Factura_FacturaCodigoHES, 
				T000Z5_A502Factura_FacturaGlosa, T000Z5_n502Factura_FacturaGlosa, T000Z5_A503Factura_FacturaEstadoSII, T000Z5_n503Factura_FacturaEstadoSII, T000Z5_A363DocumentoTributario_DocumentoTributarioCodigo, T000Z5_A500Factura_FacturaArchivoBlob
				}
				, new Object[] {
				T000Z6_A363DocumentoTributario_DocumentoTributarioCodigo
				}
				, new Object[] {
				T000Z7_A348Factura_FacturaId
				}
				, new Object[] {
				T000Z8_A348Factura_FacturaId
				}
				, new Object[] {
				T000Z9_A348Factura_FacturaId
				}
				, new Object[] {
				T000Z10_A348Factura_FacturaId
				}
				, new Object[] {
				}
				, new Object[] {
				}
				, new Object[] {
				}
				, new Object[] {
				T000Z14_A359TesoreriaPago_TesoreriaPagoFolio
				}
				, new Object[] {
				T000Z15_A348Factura_FacturaId
				}
				, new Object[] {
				T000Z16_A363DocumentoTributario_DocumentoTributarioCodigo
				}
			}
			);
			// pr_sof gets the same context but an empty Object[][], so no result buffers are bound
			// for it.
			pr_sof = new DataStoreProvider(context, new GeneXus.Programs.factura__sof(), new Object[][] {
			}
			);
			// pr_default is built the same way as pr_sof, with no buffers, and is the last object
			// initialize creates.
			pr_default = new DataStoreProvider(context, new GeneXus.Programs.factura__default(), new Object[][] {
			}
			);
		}

	}
}
