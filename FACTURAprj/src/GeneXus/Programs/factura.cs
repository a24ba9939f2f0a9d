/*
 * Serves the web page for one invoice record, titled "Factura", inside the workwithplus master
 * page. webExecute drives each request: on first use it calls createObjects and initialize, then
 * INITENV and INITTRN. INITTRN reads and decrypts the first request parameter and sends "dyncall"
 * and "gxajaxExecAct_gxLoad_4" requests straight to their handlers. When no error is flagged and
 * the request is not in AJAX call mode, webExecute runs the master page with this object as its
 * data area and, for AJAX requests, answers with JSON or a redirect. GxWebError is the shared
 * failure flag that makes later steps skip their work, and webExecute ends with cleanup whichever
 * branch it took.
 */
using GeneXus.Application;
using GeneXus.Data;
using GeneXus.Data.NTier;
using GeneXus.Encryption;
using GeneXus.Http;
using GeneXus.Metadata;
using GeneXus.Procedure;
using GeneXus.Utils;
using System;

using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
namespace GeneXus.Programs {
   public partial class factura : GXDataArea, System.Web.SessionState.IRequiresSessionState
   {
      /// <summary>
      /// Zero means no error so far. INITTRN sets it to 1 when IsValidAjaxCall rejects the request.
      /// INITENV and webExecute test it before doing more work.
      /// </summary>
      private short GxWebError=0 ;
      /// <summary>
      /// Receives the return value of context.SetCookie when INITTRN creates the GX_SESSION_ID
      /// cookie.
      /// </summary>
      private short gxcookieaux ;
      private short IsConfirmed ;
      private short IsModified ;
      private short AnyError ;
      private short nKeyPressed ;
      /// <summary>
      /// Attribute values come in three parallel groups with the prefixes Z, A and ZZ. Fields in
      /// different groups that share a number also share a type, for example Z487, A487 and ZZ487
      /// for FacturaEstado are all short.
      /// </summary>
      private short Z487Factura_FacturaEstado ;
      private short Z493Factura_FacturaPeriodoContAno ;
      private short Z494Factura_FacturaPeriodoContMes ;
      private short Z495Factura_FacturaEsFacturable ;
      private short Z498Factura_FacturaEditar ;
      private short Z499Factura_FacturaError ;
      /// <summary>
      /// webExecute calls createObjects and initialize only while this is zero.
      /// </summary>
      private short initialized ;
      /// <summary>
      /// A-prefixed group. In this file only A363 is written: INITTRN fills it from the request
      /// before calling gxLoad_4.
      /// </summary>
      private short A487Factura_FacturaEstado ;
      private short A493Factura_FacturaPeriodoContAno ;
      private short A494Factura_FacturaPeriodoContMes ;
      private short A495Factura_FacturaEsFacturable ;
      private short A498Factura_FacturaEditar ;
      private short A499Factura_FacturaError ;
      private short GX_JID ;
      private short RcdFound40 ;
      private short nIsDirty_40 ;
      private short Gx_BScreen ;
      private short gxajaxcallmode ;
      private short ZZ487Factura_FacturaEstado ;
      private short ZZ493Factura_FacturaPeriodoContAno ;
      private short ZZ494Factura_FacturaPeriodoContMes ;
      private short ZZ495Factura_FacturaEsFacturable ;
      private short ZZ498Factura_FacturaEditar ;
      private short ZZ499Factura_FacturaError ;
      private int Z503Factura_FacturaEstadoSII ;
      private int trnEnded ;
      /// <summary>
      /// Visibility flags for the navigation and select buttons, held as int rather than bool.
      /// </summary>
      private int bttBtn_first_Visible ;
      private int bttBtn_previous_Visible ;
      private int bttBtn_next_Visible ;
      private int bttBtn_last_Visible ;
      private int bttBtn_select_Visible ;
      /// <summary>
      /// One Enabled flag per edit field on the form; the field list matches the attributes in the
      /// groups above, plus the DocumentoTributario code.
      /// </summary>
      private int edtFactura_FacturaId_Enabled ;
      private int edtDocumentoTributario_DocumentoTributarioCodigo_Enabled ;
      private int edtFactura_FacturaFolioTributario_Enabled ;
      private int edtFactura_EntidadId_Enabled ;
      private int edtFactura_EntidadDireccionId_Enabled ;
      private int edtFactura_FacturaFechaEmision_Enabled ;
      private int edtFactura_FacturaFechaVencimiento_Enabled ;
      private int edtFactura_FacturaSubTotalAfecto_Enabled ;
      private int edtFactura_FacturaSubTotalExento_Enabled ;
      private int edtFactura_FacturaIVA_Enabled ;
      private int edtFactura_FacturaTotal_Enabled ;
      private int edtFactura_FacturaEstado_Enabled ;
      private int edtFactura_FacturaComprobantePago_Enabled ;
      private int edtFactura_FacturaSubTotalAfectoOrigen_Enabled ;
      private int edtFactura_FacturaSubTotalExentoOrigen_Enabled ;
      private int edtFactura_FacturaIVAOrigen_Enabled ;
      private int edtFactura_FacturaTotalOrigen_Enabled ;
      private int edtFactura_FacturaPeriodoContAno_Enabled ;
      private int edtFactura_FacturaPeriodoContMes_Enabled ;
      private int edtFactura_FacturaEsFacturable_Enabled ;
      private int edtFactura_FacturaNumOrdenCompra_Enabled ;
      private int edtFactura_FacturaDescuentos_Enabled ;
      private int edtFactura_FacturaEditar_Enabled ;
      private int edtFactura_FacturaError_Enabled ;
      private int edtFactura_FacturaArchivoBlob_Enabled ;
      private int edtFactura_FacturaCodigoHES_Enabled ;
      private int edtFactura_FacturaGlosa_Enabled ;
      private int A503Factura_FacturaEstadoSII ;
      private int edtFactura_FacturaEstadoSII_Enabled ;
      private int bttBtn_enter_Visible ;
      private int bttBtn_enter_Enabled ;
      private int bttBtn_cancel_Visible ;
      private int bttBtn_delete_Visible ;
      private int bttBtn_delete_Enabled ;
      private int idxLst ;
      private int ZZ503Factura_FacturaEstadoSII ;
      private long Z348Factura_FacturaId ;
      private long Z349Factura_EntidadId ;
      private long Z350Factura_EntidadDireccionId ;
      private long Z488Factura_FacturaComprobantePago ;
      private long A348Factura_FacturaId ;
      private long A349Factura_EntidadId ;
      private long A350Factura_EntidadDireccionId ;
      private long A488Factura_FacturaComprobantePago ;
      private long ZZ348Factura_FacturaId ;
      private long ZZ349Factura_EntidadId ;
      private long ZZ350Factura_EntidadDireccionId ;
      private long ZZ488Factura_FacturaComprobantePago ;
      private decimal Z483Factura_FacturaSubTotalAfecto ;
      private decimal Z484Factura_FacturaSubTotalExento ;
      private decimal Z485Factura_FacturaIVA ;
      private decimal Z486Factura_FacturaTotal ;
      private decimal Z489Factura_FacturaSubTotalAfectoOrigen ;
      private decimal Z490Factura_FacturaSubTotalExentoOrigen ;
      private decimal Z491Factura_FacturaIVAOrigen ;
      private decimal Z492Factura_FacturaTotalOrigen ;
      private decimal Z497Factura_FacturaDescuentos ;
      private decimal A483Factura_FacturaSubTotalAfecto ;
      private decimal A484Factura_FacturaSubTotalExento ;
      private decimal A485Factura_FacturaIVA ;
      private decimal A486Factura_FacturaTotal ;
      private decimal A489Factura_FacturaSubTotalAfectoOrigen ;
      private decimal A490Factura_FacturaSubTotalExentoOrigen ;
      private decimal A491Factura_FacturaIVAOrigen ;
      private decimal A492Factura_FacturaTotalOrigen ;
      private decimal A497Factura_FacturaDescuentos ;
      private decimal ZZ483Factura_FacturaSubTotalAfecto ;
      private decimal ZZ484Factura_FacturaSubTotalExento ;
      private decimal ZZ485Factura_FacturaIVA ;
      private decimal ZZ486Factura_FacturaTotal ;
      private decimal ZZ489Factura_FacturaSubTotalAfectoOrigen ;
      private decimal ZZ490Factura_FacturaSubTotalExentoOrigen ;
      private decimal ZZ491Factura_FacturaIVAOrigen ;
      private decimal ZZ492Factura_FacturaTotalOrigen ;
      private decimal ZZ497Factura_FacturaDescuentos ;
      private string sPrefix ;
      private string scmdbuf ;
      /// <summary>
      /// Holds the first request parameter after DecryptAjaxCall. INITTRN compares it against the
      /// AJAX routing keywords.
      /// </summary>
      private string gxfirstwebparm ;
      /// <summary>
      /// Raw, undecrypted copy of the first parameter. The plain-page branch of INITTRN restores
      /// gxfirstwebparm from it, so the decrypted form is kept only for the AJAX branches.
      /// </summary>
      private string gxfirstwebparm_bkp ;
      /// <summary>
      /// Set in INITTRN by decrypting the GX_SESSION_ID cookie with the server key.
      /// </summary>
      private string GXKey ;
      private string PreviousTooltip ;
      private string PreviousCaption ;
      /// <summary>
      /// INITTRN points this at the FacturaId field's internal name and publishes it through
      /// AssignAttri, so that field is the initial focus target.
      /// </summary>
      private string GX_FocusControl ;
      /// <summary>
      /// Each form control has an internal-name string and, for most, a Jsonclick string, in pairs
      /// named after the same attribute.
      /// </summary>
      private string edtFactura_FacturaId_Internalname ;
      private string divTablemain_Internalname ;
      private string lblTitle_Internalname ;
      private string lblTitle_Jsonclick ;
      private string TempTags ;
      private string ClassString ;
      private string StyleString ;
      private string bttBtn_first_Internalname ;
      private string bttBtn_first_Jsonclick ;
      private string bttBtn_previous_Internalname ;
      private string bttBtn_previous_Jsonclick ;
      private string bttBtn_next_Internalname ;
      private string bttBtn_next_Jsonclick ;
      private string bttBtn_last_Internalname ;
      private string bttBtn_last_Jsonclick ;
      private string bttBtn_select_Internalname ;
      private string bttBtn_select_Jsonclick ;
      private string edtFactura_FacturaId_Jsonclick ;
      private string edtDocumentoTributario_DocumentoTributarioCodigo_Internalname ;
      private string edtDocumentoTributario_DocumentoTributarioCodigo_Jsonclick ;
      private string edtFactura_FacturaFolioTributario_Internalname ;
      private string edtFactura_FacturaFolioTributario_Jsonclick ;
      private string edtFactura_EntidadId_Internalname ;
      private string edtFactura_EntidadId_Jsonclick ;
      private string edtFactura_EntidadDireccionId_Internalname ;
      private string edtFactura_EntidadDireccionId_Jsonclick ;
      private string edtFactura_FacturaFechaEmision_Internalname ;
      private string edtFactura_FacturaFechaEmision_Jsonclick ;
      private string edtFactura_FacturaFechaVencimiento_Internalname ;
      private string edtFactura_FacturaFechaVencimiento_Jsonclick ;
      private string edtFactura_FacturaSubTotalAfecto_Internalname ;
      private string edtFactura_FacturaSubTotalAfecto_Jsonclick ;
      private string edtFactura_FacturaSubTotalExento_Internalname ;
      private string edtFactura_FacturaSubTotalExento_Jsonclick ;
      private string edtFactura_FacturaIVA_Internalname ;
      private string edtFactura_FacturaIVA_Jsonclick ;
      private string edtFactura_FacturaTotal_Internalname ;
      private string edtFactura_FacturaTotal_Jsonclick ;
      private string edtFactura_FacturaEstado_Internalname ;
      private string edtFactura_FacturaEstado_Jsonclick ;
      private string edtFactura_FacturaComprobantePago_Internalname ;
      private string edtFactura_FacturaComprobantePago_Jsonclick ;
      private string edtFactura_FacturaSubTotalAfectoOrigen_Internalname ;
      private string edtFactura_FacturaSubTotalAfectoOrigen_Jsonclick ;
      private string edtFactura_FacturaSubTotalExentoOrigen_Internalname ;
      private string edtFactura_FacturaSubTotalExentoOrigen_Jsonclick ;
      private string edtFactura_FacturaIVAOrigen_Internalname ;
      private string edtFactura_FacturaIVAOrigen_Jsonclick ;
      private string edtFactura_FacturaTotalOrigen_Internalname ;
      private string edtFactura_FacturaTotalOrigen_Jsonclick ;
      private string edtFactura_FacturaPeriodoContAno_Internalname ;
      private string edtFactura_FacturaPeriodoContAno_Jsonclick ;
      private string edtFactura_FacturaPeriodoContMes_Internalname ;
      private string edtFactura_FacturaPeriodoContMes_Jsonclick ;
      private string edtFactura_FacturaEsFacturable_Internalname ;
      private string edtFactura_FacturaEsFacturable_Jsonclick ;
      private string edtFactura_FacturaNumOrdenCompra_Internalname ;
      private string edtFactura_FacturaNumOrdenCompra_Jsonclick ;
      private string edtFactura_FacturaDescuentos_Internalname ;
      private string edtFactura_FacturaDescuentos_Jsonclick ;
      private string edtFactura_FacturaEditar_Internalname ;
      private string edtFactura_FacturaEditar_Jsonclick ;
      private string edtFactura_FacturaError_Internalname ;
      private string edtFactura_FacturaError_Jsonclick ;
      private string edtFactura_FacturaArchivoBlob_Internalname ;
      private string edtFactura_FacturaArchivoBlob_Filetype ;
      private string edtFactura_FacturaArchivoBlob_Contenttype ;
      private string edtFactura_FacturaArchivoBlob_Parameters ;
      private string edtFactura_FacturaArchivoBlob_Jsonclick ;
      private string edtFactura_FacturaCodigoHES_Internalname ;
      private string edtFactura_FacturaCodigoHES_Jsonclick ;
      private string edtFactura_FacturaGlosa_Internalname ;
      private string edtFactura_FacturaGlosa_Jsonclick ;
      private string edtFactura_FacturaEstadoSII_Internalname ;
      private string edtFactura_FacturaEstadoSII_Jsonclick ;
      private string bttBtn_enter_Internalname ;
      private string bttBtn_enter_Jsonclick ;
      private string bttBtn_cancel_Internalname ;
      private string bttBtn_cancel_Jsonclick ;
      private string bttBtn_delete_Internalname ;
      private string bttBtn_delete_Jsonclick ;
      private string Gx_mode ;
      private string edtFactura_FacturaArchivoBlob_Filename ;
      private string GXCCtlgxBlob ;
      private string sEvt ;
      private string EvtGridId ;
      private string EvtRowId ;
      private string sEvtType ;
      /// <summary>
      /// Mode string for record set 40, kept apart from Gx_mode; RcdFound40 and nIsDirty_40 carry
      /// the same number.
      /// </summary>
      private string sMode40 ;
      private string sDynURL ;
      private string FormProcess ;
      private string bodyStyle ;
      private DateTime Z481Factura_FacturaFechaEmision ;
      private DateTime Z482Factura_FacturaFechaVencimiento ;
      private DateTime A481Factura_FacturaFechaEmision ;
      private DateTime A482Factura_FacturaFechaVencimiento ;
      private DateTime ZZ481Factura_FacturaFechaEmision ;
      private DateTime ZZ482Factura_FacturaFechaVencimiento ;
      private bool entryPointCalled ;
      private bool toggleJsOutput ;
      private bool wbErr ;
      /// <summary>
      /// Boolean companions exist for only some attributes, matched by number, for example n493
      /// beside A493. The T000Z buffers below carry n arrays for the same attributes.
      /// </summary>
      private bool n493Factura_FacturaPeriodoContAno ;
      private bool n494Factura_FacturaPeriodoContMes ;
      private bool n496Factura_FacturaNumOrdenCompra ;
      private bool n497Factura_FacturaDescuentos ;
      private bool n499Factura_FacturaError ;
      private bool n501Factura_FacturaCodigoHES ;
      private bool n502Factura_FacturaGlosa ;
      private bool n503Factura_FacturaEstadoSII ;
      private bool n348Factura_FacturaId ;
      private bool Gx_longc ;
      private string Z480Factura_FacturaFolioTributario ;
      private string Z496Factura_FacturaNumOrdenCompra ;
      private string Z501Factura_FacturaCodigoHES ;
      private string Z502Factura_FacturaGlosa ;
      private string Z363DocumentoTributario_DocumentoTributarioCodigo ;
      private string A363DocumentoTributario_DocumentoTributarioCodigo ;
      private string A480Factura_FacturaFolioTributario ;
      private string A496Factura_FacturaNumOrdenCompra ;
      private string A501Factura_FacturaCodigoHES ;
      private string A502Factura_FacturaGlosa ;
      private string ZZ363DocumentoTributario_DocumentoTributarioCodigo ;
      private string ZZ480Factura_FacturaFolioTributario ;
      private string ZZ496Factura_FacturaNumOrdenCompra ;
      private string ZZ501Factura_FacturaCodigoHES ;
      private string ZZ502Factura_FacturaGlosa ;
      /// <summary>
      /// The blob attribute is held as a string in the A, Z and ZZ groups, like the text
      /// attributes.
      /// </summary>
      private string A500Factura_FacturaArchivoBlob ;
      private string Z500Factura_FacturaArchivoBlob ;
      private string ZZ500Factura_FacturaArchivoBlob ;
      private GxFile gxblobfileaux ;
      /// <summary>
      /// Provider and data store fields come in pairs per store. Both constructors fetch dsSC3,
      /// dsSOF and dsDefault from the context by the names "SC3", "SOF" and "Default".
      /// </summary>
      private IDataStoreProvider pr_sc3 ;
      private IGxDataStore dsSC3 ;
      private IDataStoreProvider pr_sof ;
      private IGxDataStore dsSOF ;
      private IDataStoreProvider pr_default ;
      private IGxDataStore dsDefault ;
      /// <summary>
      /// Row buffers with one array per column, grouped by the T000Z prefix. Every bool array named
      /// with an n prefix sits next to the value array with the same attribute number.
      /// </summary>
      private long[] T000Z5_A348Factura_FacturaId ;
      private bool[] T000Z5_n348Factura_FacturaId ;
      private string[] T000Z5_A480Factura_FacturaFolioTributario ;
      private long[] T000Z5_A349Factura_EntidadId ;
      private long[] T000Z5_A350Factura_EntidadDireccionId ;
      private DateTime[] T000Z5_A481Factura_FacturaFechaEmision ;
      private DateTime[] T000Z5_A482Factura_FacturaFechaVencimiento ;
      private decimal[] T000Z5_A483Factura_FacturaSubTotalAfecto ;
      private decimal[] T000Z5_A484Factura_FacturaSubTotalExento ;
      private decimal[] T000Z5_A485Factura_FacturaIVA ;
      private decimal[] T000Z5_A486Factura_FacturaTotal ;
      private short[] T000Z5_A487Factura_FacturaEstado ;
      private long[] T000Z5_A488Factura_FacturaComprobantePago ;
      private decimal[] T000Z5_A489Factura_FacturaSubTotalAfectoOrigen ;
      private decimal[] T000Z5_A490Factura_FacturaSubTotalExentoOrigen ;
      private decimal[] T000Z5_A491Factura_FacturaIVAOrigen ;
      private decimal[] T000Z5_A492Factura_FacturaTotalOrigen ;
      private short[] T000Z5_A493Factura_FacturaPeriodoContAno ;
      private bool[] T000Z5_n493Factura_FacturaPeriodoContAno ;
      private short[] T000Z5_A494Factura_FacturaPeriodoContMes ;
      private bool[] T000Z5_n494Factura_FacturaPeriodoContMes ;
      private short[] T000Z5_A495Factura_FacturaEsFacturable ;
      private string[] T000Z5_A496Factura_FacturaNumOrdenCompra ;
      private bool[] T000Z5_n496Factura_FacturaNumOrdenCompra ;
      private decimal[] T000Z5_A497Factura_FacturaDescuentos ;
      private bool[] T000Z5_n497Factura_FacturaDescuentos ;
      private short[] T000Z5_A498Factura_FacturaEditar ;
      private short[] T000Z5_A499Factura_FacturaError ;
      private bool[] T000Z5_n499Factura_FacturaError ;
      private string[] T000Z5_A501Factura_FacturaCodigoHES ;
      private bool[] T000Z5_n501Factura_FacturaCodigoHES ;
      private string[] T000Z5_A502Factura_FacturaGlosa ;
      private bool[] T000Z5_n502Factura_FacturaGlosa ;
      private int[] T000Z5_A503Factura_FacturaEstadoSII ;
      private bool[] T000Z5_n503Factura_FacturaEstadoSII ;
      private string[] T000Z5_A363DocumentoTributario_DocumentoTributarioCodigo ;
      private string[] T000Z5_A500Factura_FacturaArchivoBlob ;
      /// <summary>
      /// Single-column buffers that hold only the DocumentoTributario code.
      /// </summary>
      private string[] T000Z4_A363DocumentoTributario_DocumentoTributarioCodigo ;
      private string[] T000Z6_A363DocumentoTributario_DocumentoTributarioCodigo ;
      /// <summary>
      /// Buffers that hold only the FacturaId column and its n flag.
      /// </summary>
      private long[] T000Z7_A348Factura_FacturaId ;
      private bool[] T000Z7_n348Factura_FacturaId ;
      private long[] T000Z3_A348Factura_FacturaId ;
      private bool[] T000Z3_n348Factura_FacturaId ;
      private string[] T000Z3_A480Factura_FacturaFolioTributario ;
      private long[] T000Z3_A349Factura_EntidadId ;
      private long[] T000Z3_A350Factura_EntidadDireccionId ;
      private DateTime[] T000Z3_A481Factura_FacturaFechaEmision ;
      private DateTime[] T000Z3_A482Factura_FacturaFechaVencimiento ;
      private decimal[] T000Z3_A483Factura_FacturaSubTotalAfecto ;
      private decimal[] T000Z3_A484Factura_FacturaSubTotalExento ;
      private decimal[] T000Z3_A485Factura_FacturaIVA ;
      private decimal[] T000Z3_A486Factura_FacturaTotal ;
      private short[] T000Z3_A487Factura_FacturaEstado ;
      private long[] T000Z3_A488Factura_FacturaComprobantePago ;
      private decimal[] T000Z3_A489Factura_FacturaSubTotalAfectoOrigen ;
      private decimal[] T000Z3_A490Factura_FacturaSubTotalExentoOrigen ;
      private decimal[] T000Z3_A491Factura_FacturaIVAOrigen ;
      private decimal[] T000Z3_A492Factura_FacturaTotalOrigen ;
      private short[] T000Z3_A493Factura_FacturaPeriodoContAno ;
      private bool[] T000Z3_n493Factura_FacturaPeriodoContAno ;
      private short[] T000Z3_A494Factura_FacturaPeriodoContMes ;
      private bool[] T000Z3_n494Factura_FacturaPeriodoContMes ;
      private short[] T000Z3_A495Factura_FacturaEsFacturable ;
      private string[] T000Z3_A496Factura_FacturaNumOrdenCompra ;
      private bool[] T000Z3_n496Factura_FacturaNumOrdenCompra ;
      private decimal[] T000Z3_A497Factura_FacturaDescuentos ;
      private bool[] T000Z3_n497Factura_FacturaDescuentos ;
      private short[] T000Z3_A498Factura_FacturaEditar ;
      private short[] T000Z3_A499Factura_FacturaError ;
      private bool[] T000Z3_n499Factura_FacturaError ;
      private string[] T000Z3_A501Factura_FacturaCodigoHES ;
      private bool[] T000Z3_n501Factura_FacturaCodigoHES ;
      private string[] T000Z3_A502Factura_FacturaGlosa ;
      private bool[] T000Z3_n502Factura_FacturaGlosa ;
      private int[] T000Z3_A503Factura_FacturaEstadoSII ;
      private bool[] T000Z3_n503Factura_FacturaEstadoSII ;
      private string[] T000Z3_A363DocumentoTributario_DocumentoTributarioCodigo ;
      private string[] T000Z3_A500Factura_FacturaArchivoBlob ;
      private long[] T000Z8_A348Factura_FacturaId ;
      private bool[] T000Z8_n348Factura_FacturaId ;
      private long[] T000Z9_A348Factura_FacturaId ;
      private bool[] T000Z9_n348Factura_FacturaId ;
      private long[] T000Z2_A348Factura_FacturaId ;
      private bool[] T000Z2_n348Factura_FacturaId ;
      private string[] T000Z2_A480Factura_FacturaFolioTributario ;
      private long[] T000Z2_A349Factura_EntidadId ;
      private long[] T000Z2_A350Factura_EntidadDireccionId ;
      private DateTime[] T000Z2_A481Factura_FacturaFechaEmision ;
      private DateTime[] T000Z2_A482Factura_FacturaFechaVencimiento ;
      private decimal[] T000Z2_A483Factura_FacturaSubTotalAfecto ;
      private decimal[] T000Z2_A484Factura_FacturaSubTotalExento ;
      private decimal[] T000Z2_A485Factura_FacturaIVA ;
      private decimal[] T000Z2_A486Factura_FacturaTotal ;
      private short[] T000Z2_A487Factura_FacturaEstado ;
      private long[] T000Z2_A488Factura_FacturaComprobantePago ;
      private decimal[] T000Z2_A489Factura_FacturaSubTotalAfectoOrigen ;
      private decimal[] T000Z2_A490Factura_FacturaSubTotalExentoOrigen ;
      private decimal[] T000Z2_A491Factura_FacturaIVAOrigen ;
      private decimal[] T000Z2_A492Factura_FacturaTotalOrigen ;
      private short[] T000Z2_A493Factura_FacturaPeriodoContAno ;
      private bool[] T000Z2_n493Factura_FacturaPeriodoContAno ;
      private short[] T000Z2_A494Factura_FacturaPeriodoContMes ;
      private bool[] T000Z2_n494Factura_FacturaPeriodoContMes ;
      private short[] T000Z2_A495Factura_FacturaEsFacturable ;
      private string[] T000Z2_A496Factura_FacturaNumOrdenCompra ;
      private bool[] T000Z2_n496Factura_FacturaNumOrdenCompra ;
      private decimal[] T000Z2_A497Factura_FacturaDescuentos ;
      private bool[] T000Z2_n497Factura_FacturaDescuentos ;
      private short[] T000Z2_A498Factura_FacturaEditar ;
      private short[] T000Z2_A499Factura_FacturaError ;
      private bool[] T000Z2_n499Factura_FacturaError ;
      private string[] T000Z2_A501Factura_FacturaCodigoHES ;
      private bool[] T000Z2_n501Factura_FacturaCodigoHES ;
      private string[] T000Z2_A502Factura_FacturaGlosa ;
      private bool[] T000Z2_n502Factura_FacturaGlosa ;
      private int[] T000Z2_A503Factura_FacturaEstadoSII ;
      private bool[] T000Z2_n503Factura_FacturaEstadoSII ;
      private string[] T000Z2_A363DocumentoTributario_DocumentoTributarioCodigo ;
      private string[] T000Z2_A500Factura_FacturaArchivoBlob ;
      private long[] T000Z10_A348Factura_FacturaId ;
      private bool[] T000Z10_n348Factura_FacturaId ;
      /// <summary>
      /// The only buffer here with a column from another entity: TesoreriaPago folio values.
      /// </summary>
      private long[] T000Z14_A359TesoreriaPago_TesoreriaPagoFolio ;
      private long[] T000Z15_A348Factura_FacturaId ;
      private bool[] T000Z15_n348Factura_FacturaId ;
      private string[] T000Z16_A363DocumentoTributario_DocumentoTributarioCodigo ;
      /// <summary>
      /// Page form. INITTRN adds its meta items only when the request is not a SPA request.
      /// </summary>
      private GXWebForm Form ;
      /// <summary>
      /// Returns at once when GxWebError is already nonzero; with no error it does nothing further
      /// either.
      /// </summary>
      protected void INITENV( )
      {
         if ( GxWebError != 0 )
         {
            return  ;
         }
      }

      /// <summary>
      /// Routes the request by its first parameter and prepares page state. Each branch that fails
      /// validation sets GxWebError to 1 and returns before the session cookie and page setup are
      /// reached.
      /// </summary>
      protected void INITTRN( )
      {
         initialize_properties( ) ;
         entryPointCalled = false;
         // The raw value is kept before decryption, because only the AJAX branches use the
         // decrypted form. For example, a plain page request whose decrypted value matches none of
         // "dyncall", "gxajaxExecAct_gxLoad_4", "gxajaxEvt" or "gxfullajaxEvt" falls to the last
         // else, which restores the raw copy.
         gxfirstwebparm = GetNextPar( ) ;
         gxfirstwebparm_bkp = gxfirstwebparm;
         gxfirstwebparm = DecryptAjaxCall( gxfirstwebparm);
         // For SPA requests JS output is switched off while routing. It is switched back on only
         // when control reaches the re-enable step below, so the dyncall and gxLoad_4 branches
         // return with it still off.
         if ( context.isSpaRequest( ) )
         {
            disableJsOutput();
         }
         // Call mode is set before validation. Because webExecute skips the master page while
         // isAjaxCallMode() is true, a dyncall request produces only what dyncall writes for the
         // next parameter.
         if ( StringUtil.StrCmp(gxfirstwebparm, "dyncall") == 0 )
         {
            setAjaxCallMode();
            if ( ! IsValidAjaxCall( true) )
            {
               GxWebError = 1;
               return  ;
            }
            dyncall( GetNextPar( )) ;
            return  ;
         }
         // The next parameter is taken as the DocumentoTributario code. It is stored in A363 and
         // published to the client before validation, then passed to gxLoad_4, and no page setup
         // follows.
         if ( StringUtil.StrCmp(gxfirstwebparm, "gxajaxExecAct_gxLoad_4") == 0 )
         {
            A363DocumentoTributario_DocumentoTributarioCodigo = GetNextPar( );
            AssignAttri("", false, "A363DocumentoTributario_DocumentoTributarioCodigo", A363DocumentoTributario_DocumentoTributarioCodigo);
            setAjaxCallMode();
            if ( ! IsValidAjaxCall( true) )
            {
               GxWebError = 1;
               return  ;
            }
            gxLoad_4( A363DocumentoTributario_DocumentoTributarioCodigo) ;
            return  ;
         }
         // Event requests, in both forms, validate with true and then advance to the next
         // parameter. Only "gxajaxEvt" switches to event mode; "gxfullajaxEvt" leaves the mode
         // unchanged.
         if ( StringUtil.StrCmp(gxfirstwebparm, "gxajaxEvt") == 0 )
         {
            setAjaxEventMode();
            if ( ! IsValidAjaxCall( true) )
            {
               GxWebError = 1;
               return  ;
            }
            gxfirstwebparm = GetNextPar( );
         }
         else if ( StringUtil.StrCmp(gxfirstwebparm, "gxfullajaxEvt") == 0 )
         {
            if ( ! IsValidAjaxCall( true) )
            {
               GxWebError = 1;
               return  ;
            }
            gxfirstwebparm = GetNextPar( );
         }
         else
         {
            // A plain page request is validated with false, unlike the AJAX branches, which pass
            // true.
            if ( ! IsValidAjaxCall( false) )
            {
               GxWebError = 1;
               return  ;
            }
            gxfirstwebparm = gxfirstwebparm_bkp;
         }
         if ( context.isSpaRequest( ) )
         {
            enableJsOutput();
         }
         // A missing or blank GX_SESSION_ID cookie is created from the encryption key, encrypted
         // under the server key. The next step decrypts the cookie with that same server key to
         // obtain GXKey.
         if ( String.IsNullOrEmpty( StringUtil.RTrim( context.GetCookie( "GX_SESSION_ID"))) )
         {
            gxcookieaux = context.SetCookie( "GX_SESSION_ID", Encrypt64( Crypto.GetEncryptionKey( ), Crypto.GetServerKey( )), "", (DateTime)(DateTime.MinValue), "", (short)(0));
         }
         GXKey = Decrypt64( context.GetCookie( "GX_SESSION_ID"), Crypto.GetServerKey( ));
         // Records whether JS output was on before the SPA switch-off around init_web_controls. A
         // SPA request gets output back only if it had been on, so a page that had it off stays
         // off.
         toggleJsOutput = isJsOutputEnabled( );
         if ( context.isSpaRequest( ) )
         {
            disableJsOutput();
         }
         init_web_controls( ) ;
         if ( toggleJsOutput )
         {
            if ( context.isSpaRequest( ) )
            {
               enableJsOutput();
            }
         }
         // Meta items are added only for full page requests; SPA requests skip them.
         if ( ! context.isSpaRequest( ) )
         {
            if ( context.ExposeMetadata( ) )
            {
               Form.Meta.addItem("generator", "GeneXus C# 16_0_10-142546", 0) ;
            }
            Form.Meta.addItem("description", "Factura", 0) ;
         }
         // Clears the redirect target and the handled and return flags. webExecute later passes
         // wjLoc to context.Redirect when a redirect is pending.
         context.wjLoc = "";
         context.nUserReturn = 0;
         context.wbHandled = 0;
         // Initial focus goes to the FacturaId field; AssignAttri also sends the choice to the
         // client.
         GX_FocusControl = edtFactura_FacturaId_Internalname;
         AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
         wbErr = false;
         context.SetDefaultTheme("WorkWithPlusTheme");
         // When the browser context has no local storage, the current URL is pushed onto the
         // context instead.
         if ( ! context.IsLocalStorageSupported( ) )
         {
            context.PushCurrentUrl();
         }
      }

      /// <summary>
      /// Standalone entry, with IsMain set true. It builds its own context, loads the data stores
      /// into it, then looks up the three stores by name and sets the page theme.
      /// </summary>
      public factura( )
      {
         context = new GxContext( );
         DataStoreUtil.LoadDataStores( context);
         dsSC3 = this.context.GetDataStore("SC3");
         dsSOF = this.context.GetDataStore("SOF");
         dsDefault = this.context.GetDataStore("Default");
         IsMain = true;
         context.SetDefaultTheme("WorkWithPlusTheme");
      }

      /// <summary>
      /// Embedded entry, with IsMain set false. It uses the caller's context and looks up the same
      /// three stores. Unlike the parameterless constructor, it neither calls
      /// DataStoreUtil.LoadDataStores nor sets the theme.
      /// </summary>
      public factura( IGxContext context )
      {
         this.context = context;
         IsMain = false;
         dsSC3 = this.context.GetDataStore("SC3");
         dsSOF = this.context.GetDataStore("SOF");
         dsDefault = this.context.GetDataStore("Default");
      }

      /// <summary>
      /// Empty body; calling it does nothing.
      /// </summary>
      public void release( )
      {
      }

      /// <summary>
      /// Public entry that forwards to executePrivate, which clears isStatic and then runs
      /// webExecute.
      /// </summary>
      public void execute( )
      {
         executePrivate();
      }

      private void executePrivate( )
      {
         isStatic = false;
         webExecute();
      }

      /// <summary>
      /// Empty override; webExecute calls it once, before initialize, while initialized is zero.
      /// </summary>
      protected override void createObjects( )
      {
      }

      /// <summary>
      /// Per-request driver. The steps run in a fixed order: one-time setup, INITENV, INITTRN, then
      /// the master page, then the AJAX response and finally cleanup. An error or AJAX call mode
      /// set during INITTRN skips everything between INITTRN and cleanup.
      /// </summary>
      public override void webExecute( )
      {
         if ( initialized == 0 )
         {
            createObjects();
            initialize();
         }
         INITENV( ) ;
         INITTRN( ) ;
         if ( ( GxWebError == 0 ) && ! isAjaxCallMode( ) )
         {
            // The master page is created by class name through ClassLoader, with this object's
            // context as the only constructor argument. The result is cast to GXMasterPage.
            MasterPageObj = ((GeneXus.Http.GXMasterPage) ClassLoader.GetInstance("wwpbaseobjects.workwithplusmasterpage", "GeneXus.Programs.wwpbaseobjects.workwithplusmasterpage", new Object[] {context} )) ;
            // Registers this object as the master page's data area before ValidateSpaRequest and
            // the master page's own webExecute run.
            MasterPageObj.setDataArea(this,false);
            ValidateSpaRequest();
            MasterPageObj.webExecute();
            // Only AJAX requests with no error reach this block. Output is re-enabled, then either
            // the JSON response is appended or, when a redirect is pending, headers are rendered,
            // the context redirects to wjLoc and the queued AJAX commands are dispatched.
            if ( ( GxWebError == 0 ) && context.isAjaxRequest( ) )
            {
               enableOutput();
               if ( ! context.isAjaxRequest( ) )
               {
                  context.GX_webresponse.AppendHeader("Cache-Control", "no-store");
               }
               if ( ! context.WillRedirect( ) )
               {
                  AddString(context.getJSONResponse( ));
               }
               else
               {
                  if ( context.isAjaxRequest( ) )
                  {
                     disableOutput();
                  }
                  RenderHtmlHeaders( ) ;
                  context.Redirect( context.wjLoc );
                  context.DispatchAjaxCommands( );
               }
            }
         }
         // Runs whichever branch was taken, including the early exits from INITTRN.
         cleanup();
      }

      /// <summary>
      /// Empty body; Draw calls it as the last drawing step, after DrawControls.
      /// </summary>
      protected void fix_multi_value_controls( )
      {
      }

      /// <summary>
      /// Renders the form unless a redirect is pending. The steps run in order: standard buttons
      /// are adjusted, controls are enabled or disabled, captions are set, then the controls are
      /// drawn. An AJAX request first has its output turned off.
      /// </summary>
      protected void Draw( )
      {
         if ( context.isAjaxRequest( ) )
         {
            disableOutput();
         }
         if ( ! GxWebStd.gx_redirect( context) )
         {
            disable_std_buttons( ) ;
            enableDisable( ) ;
            set_caption( ) ;
            /* Form Draw */
            DrawControls( ) ;
            fix_multi_value_controls( ) ;
         }
      }

   }

}
