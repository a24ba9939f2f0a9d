/*
 * Loads invoice rows into the factura screen, steps between rows, and handles its enter, delete,
 * get and select buttons. Each button handler sets the screen mode (INS, UPD or DSP) and then
 * usually calls getByPrimaryKey. getByPrimaryKey reads cursor 1, copies every column into the
 * A-prefixed attributes and pushes each one to the client with AssignAttri. RcdFound40 is the
 * shared found flag: the move and scan helpers set it, and the handlers branch on it to choose
 * insert, update or a not-found message. Z348Factura_FacturaId holds the key of the row last
 * loaded, so enter and delete can refuse to act when the key on screen differs from it.
 */
using System;
using System.Drawing.Printing;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
using System.Data.OleDb;
using System.Data.SqlClient;
using System.Xml.Serialization;
using GeneXus;
using GeneXus.Http;
using GeneXus.Procedure;
using GeneXus.Http.Server;
using GeneXus.Reorg;
using GeneXus.XML;
using GeneXus.Encryption;
using GeneXus.Utils;
using GeneXus.Data.NTier;
using GeneXus.Db;

namespace GeneXus.Programs
{
    public partial class factura : GXDataArea, System.Web.SessionState.IRequiresSessionState
    {
         /// <summary>
         /// Reads the row whose key is in A348Factura_FacturaId and makes it the screen's current
         /// record, setting RcdFound40 to 1 when found and 0 otherwise. Callers set the mode first,
         /// and this method restores that mode before returning.
         /// </summary>
         protected void getByPrimaryKey( )
         {
            // The nullable flag goes with the key value, so a null key is passed as null rather
            // than as zero.
            pr_sc3.execute(1, new Object[] {n348Factura_FacturaId, A348Factura_FacturaId});
            // Status 101 means the cursor returned no row, which sends control to the else branch
            // that blanks the non-key fields.
            if ( pr_sc3.getStatus(1) != 101 )
            {
               // ZM0Z40 is called with 3 before the buffers are copied, and only on this found
               // path.
               ZM0Z40( 3) ;
               RcdFound40 = 1;
               A348Factura_FacturaId = T000Z3_A348Factura_FacturaId[0];
               n348Factura_FacturaId = T000Z3_n348Factura_FacturaId[0];
               // Every attribute copied from the row is sent straight to the client. Integer ids
               // are formatted with 10 digits and no decimals, and the amounts further down with
               // 19 positions and 4 decimals.
               AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
               A480Factura_FacturaFolioTributario = T000Z3_A480Factura_FacturaFolioTributario[0];
               AssignAttri("", false, "A480Factura_FacturaFolioTributario", A480Factura_FacturaFolioTributario);
               A349Factura_EntidadId = T000Z3_A349Factura_EntidadId[0];
               AssignAttri("", false, "A349Factura_EntidadId", StringUtil.LTrimStr( (decimal)(A349Factura_EntidadId), 10, 0));
               A350Factura_EntidadDireccionId = T000Z3_A350Factura_EntidadDireccionId[0];
               AssignAttri("", false, "A350Factura_EntidadDireccionId", StringUtil.LTrimStr( (decimal)(A350Factura_EntidadDireccionId), 10, 0));
               A481Factura_FacturaFechaEmision = T000Z3_A481Factura_FacturaFechaEmision[0];
               AssignAttri("", false, "A481Factura_FacturaFechaEmision", context.localUtil.TToC( A481Factura_FacturaFechaEmision, 10, 8, 0, 3, "/", ":", " "));
               A482Factura_FacturaFechaVencimiento = T000Z3_A482Factura_FacturaFechaVencimiento[0];
               AssignAttri("", false, "A482Factura_FacturaFechaVencimiento", context.localUtil.TToC( A482Factura_FacturaFechaVencimiento, 10, 8, 0, 3, "/", ":", " "));
               A483Factura_FacturaSubTotalAfecto = T000Z3_A483Factura_FacturaSubTotalAfecto[0];
               AssignAttri("", false, "A483Factura_FacturaSubTotalAfecto", StringUtil.LTrimStr( A483Factura_FacturaSubTotalAfecto, 19, 4));
               A484Factura_FacturaSubTotalExento = T000Z3_A484Factura_FacturaSubTotalExento[0];
               AssignAttri("", false, "A484Factura_FacturaSubTotalExento", StringUtil.LTrimStr( A484Factura_FacturaSubTotalExento, 19, 4));
               A485Factura_FacturaIVA = T000Z3_A485Factura_FacturaIVA[0];
               AssignAttri("", false, "A485Factura_FacturaIVA", StringUtil.LTrimStr( A485Factura_FacturaIVA, 19, 4));
               A486Factura_FacturaTotal = T000Z3_A486Factura_FacturaTotal[0];
               AssignAttri("", false, "A486Factura_FacturaTotal", StringUtil.LTrimStr( A486Factura_FacturaTotal, 19, 4));
               A487Factura_FacturaEstado = T000Z3_A487Factura_FacturaEstado[0];
               AssignAttri("", false, "A487Factura_FacturaEstado", StringUtil.LTrimStr( (decimal)(A487Factura_FacturaEstado), 4, 0));
               A488Factura_FacturaComprobantePago = T000Z3_A488Factura_FacturaComprobantePago[0];
               AssignAttri("", false, "A488Factura_FacturaComprobantePago", StringUtil.LTrimStr( (decimal)(A488Factura_FacturaComprobantePago), 10, 0));
               A489Factura_FacturaSubTotalAfectoOrigen = T000Z3_A489Factura_FacturaSubTotalAfectoOrigen[0];
               AssignAttri("", false, "A489Factura_FacturaSubTotalAfectoOrigen", StringUtil.LTrimStr( A489Factura_FacturaSubTotalAfectoOrigen, 19, 4));
               A490Factura_FacturaSubTotalExentoOrigen = T000Z3_A490Factura_FacturaSubTotalExentoOrigen[0];
               AssignAttri("", false, "A490Factura_FacturaSubTotalExentoOrigen", StringUtil.LTrimStr( A490Factura_FacturaSubTotalExentoOrigen, 19, 4));
               A491Factura_FacturaIVAOrigen = T000Z3_A491Factura_FacturaIVAOrigen[0];
               AssignAttri("", false, "A491Factura_FacturaIVAOrigen", StringUtil.LTrimStr( A491Factura_FacturaIVAOrigen, 19, 4));
               A492Factura_FacturaTotalOrigen = T000Z3_A492Factura_FacturaTotalOrigen[0];
               AssignAttri("", false, "A492Factura_FacturaTotalOrigen", StringUtil.LTrimStr( A492Factura_FacturaTotalOrigen, 19, 4));
               A493Factura_FacturaPeriodoContAno = T000Z3_A493Factura_FacturaPeriodoContAno[0];
               // Each nullable column also copies its n-prefixed null flag. Without the flag, a
               // null in the row would stay indistinguishable from a zero or empty value on the
               // next save.
               n493Factura_FacturaPeriodoContAno = T000Z3_n493Factura_FacturaPeriodoContAno[0];
               AssignAttri("", false, "A493Factura_FacturaPeriodoContAno", StringUtil.LTrimStr( (decimal)(A493Factura_FacturaPeriodoContAno), 4, 0));
               A494Factura_FacturaPeriodoContMes = T000Z3_A494Factura_FacturaPeriodoContMes[0];
               n494Factura_FacturaPeriodoContMes = T000Z3_n494Factura_FacturaPeriodoContMes[0];
               AssignAttri("", false, "A494Factura_FacturaPeriodoContMes", StringUtil.LTrimStr( (decimal)(A494Factura_FacturaPeriodoContMes), 4, 0));
               A495Factura_FacturaEsFacturable = T000Z3_A495Factura_FacturaEsFacturable[0];
               AssignAttri("", false, "A495Factura_FacturaEsFacturable", StringUtil.Str( (decimal)(A495Factura_FacturaEsFacturable), 1, 0));
               A496Factura_FacturaNumOrdenCompra = T000Z3_A496Factura_FacturaNumOrdenCompra[0];
               n496Factura_FacturaNumOrdenCompra = T000Z3_n496Factura_FacturaNumOrdenCompra[0];
               AssignAttri("", false, "A496Factura_FacturaNumOrdenCompra", A496Factura_FacturaNumOrdenCompra);
               A497Factura_FacturaDescuentos = T000Z3_A497Factura_FacturaDescuentos[0];
               n497Factura_FacturaDescuentos = T000Z3_n497Factura_FacturaDescuentos[0];
               AssignAttri("", false, "A497Factura_FacturaDescuentos", StringUtil.LTrimStr( A497Factura_FacturaDescuentos, 19, 4));
               A498Factura_FacturaEditar = T000Z3_A498Factura_FacturaEditar[0];
               AssignAttri("", false, "A498Factura_FacturaEditar", StringUtil.Str( (decimal)(A498Factura_FacturaEditar), 1, 0));
               A499Factura_FacturaError = T000Z3_A499Factura_FacturaError[0];
               n499Factura_FacturaError = T000Z3_n499Factura_FacturaError[0];
               AssignAttri("", false, "A499Factura_FacturaError", StringUtil.Str( (decimal)(A499Factura_FacturaError), 1, 0));
               A501Factura_FacturaCodigoHES = T000Z3_A501Factura_FacturaCodigoHES[0];
               n501Factura_FacturaCodigoHES = T000Z3_n501Factura_FacturaCodigoHES[0];
               AssignAttri("", false, "A501Factura_FacturaCodigoHES", A501Factura_FacturaCodigoHES);
               A502Factura_FacturaGlosa = T000Z3_A502Factura_FacturaGlosa[0];
               n502Factura_FacturaGlosa = T000Z3_n502Factura_FacturaGlosa[0];
               AssignAttri("", false, "A502Factura_FacturaGlosa", A502Factura_FacturaGlosa);
               A503Factura_FacturaEstadoSII = T000Z3_A503Factura_FacturaEstadoSII[0];
               n503Factura_FacturaEstadoSII = T000Z3_n503Factura_FacturaEstadoSII[0];
               AssignAttri("", false, "A503Factura_FacturaEstadoSII", StringUtil.LTrimStr( (decimal)(A503Factura_FacturaEstadoSII), 9, 0));
               A363DocumentoTributario_DocumentoTributarioCodigo = T000Z3_A363DocumentoTributario_DocumentoTributarioCodigo[0];
               AssignAttri("", false, "A363DocumentoTributario_DocumentoTributarioCodigo", A363DocumentoTributario_DocumentoTributarioCodigo);
               A500Factura_FacturaArchivoBlob = T000Z3_A500Factura_FacturaArchivoBlob[0];
               AssignAttri("", false, "A500Factura_FacturaArchivoBlob", A500Factura_FacturaArchivoBlob);
               // The blob column is sent twice: once as the attribute value, and once as a
               // relative URL on the control so the client can link to the stored file.
               AssignProp("", false, edtFactura_FacturaArchivoBlob_Internalname, "URL", context.PathToRelativeUrl( A500Factura_FacturaArchivoBlob), true);
               // Records which key was loaded. btn_enter and btn_delete compare the screen key
               // against this value to detect a key edited after loading.
               Z348Factura_FacturaId = A348Factura_FacturaId;
               // The caller's mode is saved and DSP is forced while standaloneModal and Load0Z40
               // run. The mode is restored on both branches, so a handler that set INS or UPD
               // keeps it after the load.
               sMode40 = Gx_mode;
               Gx_mode = "DSP";
               AssignAttri("", false, "Gx_mode", Gx_mode);
               standaloneModal( ) ;
               Load0Z40( ) ;
               // If loading raised an error, the row is treated as not found and its non-key
               // fields are blanked, so a half-loaded record is not left on screen.
               if ( AnyError == 1 )
               {
                  RcdFound40 = 0;
                  InitializeNonKey0Z40( ) ;
               }
               Gx_mode = sMode40;
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            else
            {
               // With no row, the non-key fields are reset, so nothing from a previously loaded
               // invoice survives into a new entry for this key.
               RcdFound40 = 0;
               InitializeNonKey0Z40( ) ;
               sMode40 = Gx_mode;
               Gx_mode = "DSP";
               AssignAttri("", false, "Gx_mode", Gx_mode);
               standaloneModal( ) ;
               Gx_mode = sMode40;
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            // Cursor 1 is closed on both paths, so this method can be called again for another
            // key.
            pr_sc3.close(1);
         }

         /// <summary>
         /// Sets the mode from RcdFound40 as GetKey0Z40 leaves it (UPD when a row exists, INS
         /// otherwise), then loads that row. The mode must be set first because getByPrimaryKey
         /// saves and restores it.
         /// </summary>
         protected void getEqualNoModal( )
         {
            GetKey0Z40( ) ;
            if ( RcdFound40 == 0 )
            {
               Gx_mode = "INS";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            else
            {
               Gx_mode = "UPD";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            getByPrimaryKey( ) ;
         }

         /// <summary>
         /// Finds the next key after the current one and moves A348Factura_FacturaId to it. Only
         /// the key moves here; the callers load the full row afterwards. RcdFound40 stays 0 when
         /// there is nothing after the current row.
         /// </summary>
         protected void move_next( )
         {
            RcdFound40 = 0;
            pr_sc3.execute(6, new Object[] {n348Factura_FacturaId, A348Factura_FacturaId});
            if ( pr_sc3.getStatus(6) != 101 )
            {
               // Skips rows whose key is below the current one. For example, with current key 10
               // and rows 8 then 12, row 8 is skipped and the loop stops at 12.
               while ( ( pr_sc3.getStatus(6) != 101 ) && ( T000Z8_A348Factura_FacturaId[0] < A348Factura_FacturaId ) )
               {
                  pr_sc3.readNext(6);
               }
               // Only a strictly greater key is accepted. A row equal to the current key stops the
               // loop but leaves RcdFound40 at 0, so the key is not changed.
               if ( ( pr_sc3.getStatus(6) != 101 ) && ( T000Z8_A348Factura_FacturaId[0] > A348Factura_FacturaId ) )
               {
                  A348Factura_FacturaId = T000Z8_A348Factura_FacturaId[0];
                  n348Factura_FacturaId = T000Z8_n348Factura_FacturaId[0];
                  AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
                  RcdFound40 = 1;
               }
            }
            // Cursor 6 is closed whether or not a row was found.
            pr_sc3.close(6);
         }

         /// <summary>
         /// Mirror of move_next on cursor 7. It skips keys above the current one and accepts the
         /// first strictly smaller key. For example, with current key 10 and rows 15 then 7, it
         /// moves to 7.
         /// </summary>
         protected void move_previous( )
         {
            RcdFound40 = 0;
            pr_sc3.execute(7, new Object[] {n348Factura_FacturaId, A348Factura_FacturaId});
            if ( pr_sc3.getStatus(7) != 101 )
            {
               while ( ( pr_sc3.getStatus(7) != 101 ) && ( T000Z9_A348Factura_FacturaId[0] > A348Factura_FacturaId ) )
               {
                  pr_sc3.readNext(7);
               }
               if ( ( pr_sc3.getStatus(7) != 101 ) && ( T000Z9_A348Factura_FacturaId[0] < A348Factura_FacturaId ) )
               {
                  A348Factura_FacturaId = T000Z9_A348Factura_FacturaId[0];
                  n348Factura_FacturaId = T000Z9_n348Factura_FacturaId[0];
                  AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
                  RcdFound40 = 1;
               }
            }
            pr_sc3.close(7);
         }

         /// <summary>
         /// Handles the confirm button and chooses insert, update or delete from three things: the
         /// mode, whether GetKey0Z40 found a row, and whether the screen key still equals the
         /// loaded key Z348Factura_FacturaId. AfterTrn runs at the end on every branch.
         /// </summary>
         protected void btn_enter( )
         {
            // Marks this request as coming from the enter button (1), whereas the get and
            // navigation handlers set 2.
            nKeyPressed = 1;
            GetKey0Z40( ) ;
            // In insert mode the row is inserted directly, without the key-change checks below.
            if ( IsIns( ) )
            {
               GX_FocusControl = edtFactura_FacturaId_Internalname;
               AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
               Insert0Z40( ) ;
               // After a failed insert, focus is cleared rather than left on the key field.
               if ( AnyError == 1 )
               {
                  GX_FocusControl = "";
                  AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
               }
            }
            else
            {
               if ( RcdFound40 == 1 )
               {
                  // A row exists but the user changed the key after loading it. The key is put
                  // back to the loaded value and an error is raised, so an update never lands on a
                  // different row than the one shown.
                  if ( A348Factura_FacturaId != Z348Factura_FacturaId )
                  {
                     A348Factura_FacturaId = Z348Factura_FacturaId;
                     n348Factura_FacturaId = false;
                     AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
                     GX_msglist.addItem(context.GetMessage( "GXM_getbeforeupd", ""), "CandidateKeyNotFound", 1, "FACTURA_FACTURAID");
                     AnyError = 1;
                     GX_FocusControl = edtFactura_FacturaId_Internalname;
                     AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                  }
                  else
                  {
                     // Delete mode with an unchanged key deletes the loaded row. Any other mode is
                     // switched to UPD before updating.
                     if ( IsDlt( ) )
                     {
                        delete( ) ;
                        AfterTrn( ) ;
                        GX_FocusControl = edtFactura_FacturaId_Internalname;
                        AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                     }
                     else
                     {
                        Gx_mode = "UPD";
                        AssignAttri("", false, "Gx_mode", Gx_mode);
                        Update0Z40( ) ;
                        GX_FocusControl = edtFactura_FacturaId_Internalname;
                        AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                     }
                  }
               }
               else
               {
                  // No row exists for the key on screen, and the key differs from the one loaded,
                  // so the user has typed a new key and the record is inserted.
                  if ( A348Factura_FacturaId != Z348Factura_FacturaId )
                  {
                     Gx_mode = "INS";
                     AssignAttri("", false, "Gx_mode", Gx_mode);
                     GX_FocusControl = edtFactura_FacturaId_Internalname;
                     AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                     Insert0Z40( ) ;
                     if ( AnyError == 1 )
                     {
                        GX_FocusControl = "";
                        AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                     }
                  }
                  else
                  {
                     // The key is unchanged but its row is gone while the screen is still in
                     // update mode. The handler reports the record as deleted instead of silently
                     // re-inserting it.
                     if ( StringUtil.StrCmp(Gx_mode, "UPD") == 0 )
                     {
                        GX_msglist.addItem(context.GetMessage( "GXM_recdeleted", ""), 1, "FACTURA_FACTURAID");
                        AnyError = 1;
                        GX_FocusControl = edtFactura_FacturaId_Internalname;
                        AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                     }
                     else
                     {
                        // In any mode other than UPD, an unchanged key with no row is inserted.
                        Gx_mode = "INS";
                        AssignAttri("", false, "Gx_mode", Gx_mode);
                        GX_FocusControl = edtFactura_FacturaId_Internalname;
                        AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                        Insert0Z40( ) ;
                        if ( AnyError == 1 )
                        {
                           GX_FocusControl = "";
                           AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
                        }
                     }
                  }
               }
            }
            AfterTrn( ) ;
         }

         /// <summary>
         /// Deletes the loaded row, but only while the key on screen still equals the loaded key.
         /// Otherwise the key is reverted and an error is reported.
         /// </summary>
         protected void btn_delete( )
         {
            if ( A348Factura_FacturaId != Z348Factura_FacturaId )
            {
               A348Factura_FacturaId = Z348Factura_FacturaId;
               n348Factura_FacturaId = false;
               AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
               GX_msglist.addItem(context.GetMessage( "GXM_getbeforedlt", ""), 1, "FACTURA_FACTURAID");
               AnyError = 1;
               GX_FocusControl = edtFactura_FacturaId_Internalname;
               AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            }
            else
            {
               delete( ) ;
               AfterTrn( ) ;
               GX_FocusControl = edtFactura_FacturaId_Internalname;
               AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            }
            // On error the screen stays in update mode with its values. On success the current key
            // is reloaded through getByPrimaryKey, so the screen reflects what the database now
            // holds for that key.
            if ( AnyError != 0 )
            {
               Gx_mode = "UPD";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            else
            {
               getByPrimaryKey( ) ;
            }
            // Closes any cursors still open after the delete and reload.
            CloseOpenCursors();
         }

         /// <summary>
         /// Loads the record for the key the user typed. A missing key is reported as an error, and
         /// the screen is left in the mode getEqualNoModal chose.
         /// </summary>
         protected void btn_get( )
         {
            nKeyPressed = 2;
            // Resetting IsConfirmed means a later enter starts without a prior confirmation
            // carried over from before this load.
            IsConfirmed = 0;
            AssignAttri("", false, "IsConfirmed", StringUtil.LTrimStr( (decimal)(IsConfirmed), 4, 0));
            getEqualNoModal( ) ;
            if ( RcdFound40 == 0 )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_keynfound", ""), "PrimaryKeyNotFound", 1, "FACTURA_FACTURAID");
               AnyError = 1;
               GX_FocusControl = edtFactura_FacturaId_Internalname;
               AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            }
            // Focus moves to the document code field even when the key was not found, overriding
            // the focus set in the error branch above.
            GX_FocusControl = edtDocumentoTributario_DocumentoTributarioCodigo_Internalname;
            AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            // The standalone rules run after the load, so they see the newly loaded attribute
            // values.
            standaloneNotModal( ) ;
            standaloneModal( ) ;
         }

         /// <summary>
         /// Positions on the row that ScanStart0Z40 reaches first and loads it. With no rows, an
         /// informational message is shown and the mode is left unchanged.
         /// </summary>
         protected void btn_first( )
         {
            nKeyPressed = 2;
            IsConfirmed = 0;
            AssignAttri("", false, "IsConfirmed", StringUtil.LTrimStr( (decimal)(IsConfirmed), 4, 0));
            ScanStart0Z40( ) ;
            if ( RcdFound40 == 0 )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_norectobrow", ""), 0, "", true);
            }
            else
            {
               Gx_mode = "UPD";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            GX_FocusControl = edtDocumentoTributario_DocumentoTributarioCodigo_Internalname;
            AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            // The scan is ended before getByPrimaryKey runs, and the load uses whatever key the
            // scan left in A348Factura_FacturaId.
            ScanEnd0Z40( ) ;
            getByPrimaryKey( ) ;
            standaloneNotModal( ) ;
            standaloneModal( ) ;
         }

         /// <summary>
         /// Steps to the previous key with move_previous and reloads the screen. When there is
         /// none, a message is added and getByPrimaryKey still runs with the unchanged key.
         /// </summary>
         protected void btn_previous( )
         {
            nKeyPressed = 2;
            IsConfirmed = 0;
            AssignAttri("", false, "IsConfirmed", StringUtil.LTrimStr( (decimal)(IsConfirmed), 4, 0));
            move_previous( ) ;
            if ( RcdFound40 == 0 )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_norectobrow", ""), 0, "", true);
            }
            else
            {
               Gx_mode = "UPD";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            GX_FocusControl = edtDocumentoTributario_DocumentoTributarioCodigo_Internalname;
            AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            getByPrimaryKey( ) ;
            standaloneNotModal( ) ;
            standaloneModal( ) ;
         }

         /// <summary>
         /// Steps to the next key with move_next and reloads the screen. When there is none, a
         /// message is added and the current key is reloaded.
         /// </summary>
         protected void btn_next( )
         {
            nKeyPressed = 2;
            IsConfirmed = 0;
            AssignAttri("", false, "IsConfirmed", StringUtil.LTrimStr( (decimal)(IsConfirmed), 4, 0));
            move_next( ) ;
            if ( RcdFound40 == 0 )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_norectobrow", ""), 0, "", true);
            }
            else
            {
               Gx_mode = "UPD";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            GX_FocusControl = edtDocumentoTributario_DocumentoTributarioCodigo_Internalname;
            AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            getByPrimaryKey( ) ;
            standaloneNotModal( ) ;
            standaloneModal( ) ;
         }

         /// <summary>
         /// Positions on the last row by scanning from the start until ScanNext0Z40 reports no more
         /// rows, then loads the key left in A348Factura_FacturaId.
         /// </summary>
         protected void btn_last( )
         {
            nKeyPressed = 2;
            IsConfirmed = 0;
            AssignAttri("", false, "IsConfirmed", StringUtil.LTrimStr( (decimal)(IsConfirmed), 4, 0));
            ScanStart0Z40( ) ;
            if ( RcdFound40 == 0 )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_norectobrow", ""), 0, "", true);
            }
            else
            {
               // The loop reads every row once, so the time this takes grows with the number of
               // invoices.
               while ( RcdFound40 != 0 )
               {
                  ScanNext0Z40( ) ;
               }
               Gx_mode = "UPD";
               AssignAttri("", false, "Gx_mode", Gx_mode);
            }
            GX_FocusControl = edtDocumentoTributario_DocumentoTributarioCodigo_Internalname;
            AssignAttri("", false, "GX_FocusControl", GX_FocusControl);
            ScanEnd0Z40( ) ;
            getByPrimaryKey( ) ;
            standaloneNotModal( ) ;
            standaloneModal( ) ;
         }

         /// <summary>
         /// Select only runs the same load as getEqualNoModal, without resetting IsConfirmed or
         /// reporting a missing key.
         /// </summary>
         protected void btn_select( )
         {
            getEqualNoModal( ) ;
         }
      }

}
