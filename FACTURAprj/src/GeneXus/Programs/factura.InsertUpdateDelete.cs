/*
 * Saves a FACTURA row from the form's current values. Insert0Z40, Update0Z40 and delete each run a
 * chain of hook methods and stop at the first step that leaves AnyError non-zero. They then issue
 * one cursor statement through pr_sc3 and flag the table as changed in dsSC3's smart cache. Before
 * an update or delete, CheckOptimisticConcurrency0Z40 re-reads the stored row and compares its
 * columns with the Z-prefixed values kept from when the record was loaded, so an edit made by
 * someone else in the meantime is refused. On update the blob column is written afterwards by
 * DeferredUpdate0Z40. Failures are reported through the shared AnyError flag and GX_msglist, not
 * through return values.
 */
using System;
using GeneXus.Mail;
using GeneXus.Application;
using GeneXus.Http;
using GeneXus.Procedure;
using GeneXus.Utils;
using GeneXus.Web.Security;
namespace GeneXus.Programs {
   public partial class factura : GXDataArea, System.Web.SessionState.IRequiresSessionState
   {
      /// <summary>
      /// Re-reads the row by its key and sets AnyError to 1 when the read reports a lock or any
      /// compared column differs from the loaded values. In insert mode there is no stored row to
      /// compare, so nothing is read and AnyError is left as it was.
      /// </summary>
      protected void CheckOptimisticConcurrency0Z40( )
      {
         // Only update and delete reach the read. Cursor 0 fetches the stored row for the key
         // n348/A348 into the T000Z2_ arrays, and the checks below read element 0 of those arrays.
         if ( ! ( IsIns( )  ) )
         {
            /* Using cursor T000Z2 */
            pr_sc3.execute(0, new Object[] {n348Factura_FacturaId, A348Factura_FacturaId});
            // Status 103 is reported to the user as a locked record, and the column comparison is
            // then skipped.
            if ( (pr_sc3.getStatus(0) == 103) )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_lock", new   object[]  {"FACTURA"}), "RecordIsLocked", 1, "");
               AnyError = 1;
            }
            else
            {
               // Gx_longc records whether any column differs. The checks are split over several if
               // statements and each one can only set it to true, so it ends true when at least
               // one compared field has changed.
               Gx_longc = false;
               // Status 101 is also the status that lets OnDeleteControls0Z40 proceed when its
               // lookup finds no row; here it is handled the same as a changed column. Strings are
               // compared with StringUtil.StrCmp and all other types with !=.
               if ( (pr_sc3.getStatus(0) == 101) || ( StringUtil.StrCmp(Z480Factura_FacturaFolioTributario, T000Z2_A480Factura_FacturaFolioTributario[0]) != 0 ) || ( Z349Factura_EntidadId != T000Z2_A349Factura_EntidadId[0] ) || ( Z350Factura_EntidadDireccionId != T000Z2_A350Factura_EntidadDireccionId[0] ) || ( Z481Factura_FacturaFechaEmision != T000Z2_A481Factura_FacturaFechaEmision[0] ) || ( Z482Factura_FacturaFechaVencimiento != T000Z2_A482Factura_FacturaFechaVencimiento[0] ) )
               {
                  Gx_longc = true;
               }
               // Amounts and status. For example, if Z486 holds 1000 and the stored total is now
               // 1190, the record counts as changed even when every other field matches.
               if ( ! Gx_longc && ( Z483Factura_FacturaSubTotalAfecto != T000Z2_A483Factura_FacturaSubTotalAfecto[0] ) || ( Z484Factura_FacturaSubTotalExento != T000Z2_A484Factura_FacturaSubTotalExento[0] ) || ( Z485Factura_FacturaIVA != T000Z2_A485Factura_FacturaIVA[0] ) || ( Z486Factura_FacturaTotal != T000Z2_A486Factura_FacturaTotal[0] ) || ( Z487Factura_FacturaEstado != T000Z2_A487Factura_FacturaEstado[0] ) )
               {
                  Gx_longc = true;
               }
               // Payment voucher and the "Origen" amount columns, compared the same way.
               if ( ! Gx_longc && ( Z488Factura_FacturaComprobantePago != T000Z2_A488Factura_FacturaComprobantePago[0] ) || ( Z489Factura_FacturaSubTotalAfectoOrigen != T000Z2_A489Factura_FacturaSubTotalAfectoOrigen[0] ) || ( Z490Factura_FacturaSubTotalExentoOrigen != T000Z2_A490Factura_FacturaSubTotalExentoOrigen[0] ) || ( Z491Factura_FacturaIVAOrigen != T000Z2_A491Factura_FacturaIVAOrigen[0] ) || ( Z492Factura_FacturaTotalOrigen != T000Z2_A492Factura_FacturaTotalOrigen[0] ) )
               {
                  Gx_longc = true;
               }
               // Accounting period, billable flag, purchase order number and discounts.
               if ( ! Gx_longc && ( Z493Factura_FacturaPeriodoContAno != T000Z2_A493Factura_FacturaPeriodoContAno[0] ) || ( Z494Factura_FacturaPeriodoContMes != T000Z2_A494Factura_FacturaPeriodoContMes[0] ) || ( Z495Factura_FacturaEsFacturable != T000Z2_A495Factura_FacturaEsFacturable[0] ) || ( StringUtil.StrCmp(Z496Factura_FacturaNumOrdenCompra, T000Z2_A496Factura_FacturaNumOrdenCompra[0]) != 0 ) || ( Z497Factura_FacturaDescuentos != T000Z2_A497Factura_FacturaDescuentos[0] ) )
               {
                  Gx_longc = true;
               }
               // This is the last group of columns. The blob A500 is not compared anywhere in this
               // method, so a change to the stored file alone does not raise the conflict.
               if ( ! Gx_longc && ( Z498Factura_FacturaEditar != T000Z2_A498Factura_FacturaEditar[0] ) || ( Z499Factura_FacturaError != T000Z2_A499Factura_FacturaError[0] ) || ( StringUtil.StrCmp(Z501Factura_FacturaCodigoHES, T000Z2_A501Factura_FacturaCodigoHES[0]) != 0 ) || ( StringUtil.StrCmp(Z502Factura_FacturaGlosa, T000Z2_A502Factura_FacturaGlosa[0]) != 0 ) || ( Z503Factura_FacturaEstadoSII != T000Z2_A503Factura_FacturaEstadoSII[0] ) )
               {
                  Gx_longc = true;
               }
               // The document type code is compared only here. A change to that code alone still
               // leads into the logging block and the conflict error.
               if ( Gx_longc || ( StringUtil.StrCmp(Z363DocumentoTributario_DocumentoTributarioCodigo, T000Z2_A363DocumentoTributario_DocumentoTributarioCodigo[0]) != 0 ) )
               {
                  // Each field that differs is logged by name, with the loaded value as "Old" and
                  // the stored value as "Current". The log then shows exactly which columns caused
                  // the conflict.
                  if ( StringUtil.StrCmp(Z480Factura_FacturaFolioTributario, T000Z2_A480Factura_FacturaFolioTributario[0]) != 0 )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaFolioTributario");
                     GXUtil.WriteLogRaw("Old: ",Z480Factura_FacturaFolioTributario);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A480Factura_FacturaFolioTributario[0]);
                  }
                  if ( Z349Factura_EntidadId != T000Z2_A349Factura_EntidadId[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_EntidadId");
                     GXUtil.WriteLogRaw("Old: ",Z349Factura_EntidadId);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A349Factura_EntidadId[0]);
                  }
                  if ( Z350Factura_EntidadDireccionId != T000Z2_A350Factura_EntidadDireccionId[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_EntidadDireccionId");
                     GXUtil.WriteLogRaw("Old: ",Z350Factura_EntidadDireccionId);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A350Factura_EntidadDireccionId[0]);
                  }
                  if ( Z481Factura_FacturaFechaEmision != T000Z2_A481Factura_FacturaFechaEmision[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaFechaEmision");
                     GXUtil.WriteLogRaw("Old: ",Z481Factura_FacturaFechaEmision);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A481Factura_FacturaFechaEmision[0]);
                  }
                  if ( Z482Factura_FacturaFechaVencimiento != T000Z2_A482Factura_FacturaFechaVencimiento[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaFechaVencimiento");
                     GXUtil.WriteLogRaw("Old: ",Z482Factura_FacturaFechaVencimiento);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A482Factura_FacturaFechaVencimiento[0]);
                  }
                  if ( Z483Factura_FacturaSubTotalAfecto != T000Z2_A483Factura_FacturaSubTotalAfecto[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaSubTotalAfecto");
                     GXUtil.WriteLogRaw("Old: ",Z483Factura_FacturaSubTotalAfecto);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A483Factura_FacturaSubTotalAfecto[0]);
                  }
                  if ( Z484Factura_FacturaSubTotalExento != T000Z2_A484Factura_FacturaSubTotalExento[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaSubTotalExento");
                     GXUtil.WriteLogRaw("Old: ",Z484Factura_FacturaSubTotalExento);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A484Factura_FacturaSubTotalExento[0]);
                  }
                  if ( Z485Factura_FacturaIVA != T000Z2_A485Factura_FacturaIVA[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaIVA");
                     GXUtil.WriteLogRaw("Old: ",Z485Factura_FacturaIVA);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A485Factura_FacturaIVA[0]);
                  }
                  if ( Z486Factura_FacturaTotal != T000Z2_A486Factura_FacturaTotal[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaTotal");
                     GXUtil.WriteLogRaw("Old: ",Z486Factura_FacturaTotal);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A486Factura_FacturaTotal[0]);
                  }
                  if ( Z487Factura_FacturaEstado != T000Z2_A487Factura_FacturaEstado[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaEstado");
                     GXUtil.WriteLogRaw("Old: ",Z487Factura_FacturaEstado);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A487Factura_FacturaEstado[0]);
                  }
                  if ( Z488Factura_FacturaComprobantePago != T000Z2_A488Factura_FacturaComprobantePago[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaComprobantePago");
                     GXUtil.WriteLogRaw("Old: ",Z488Factura_FacturaComprobantePago);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A488Factura_FacturaComprobantePago[0]);
                  }
                  if ( Z489Factura_FacturaSubTotalAfectoOrigen != T000Z2_A489Factura_FacturaSubTotalAfectoOrigen[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaSubTotalAfectoOrigen");
                     GXUtil.WriteLogRaw("Old: ",Z489Factura_FacturaSubTotalAfectoOrigen);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A489Factura_FacturaSubTotalAfectoOrigen[0]);
                  }
                  if ( Z490Factura_FacturaSubTotalExentoOrigen != T000Z2_A490Factura_FacturaSubTotalExentoOrigen[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaSubTotalExentoOrigen");
                     GXUtil.WriteLogRaw("Old: ",Z490Factura_FacturaSubTotalExentoOrigen);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A490Factura_FacturaSubTotalExentoOrigen[0]);
                  }
                  if ( Z491Factura_FacturaIVAOrigen != T000Z2_A491Factura_FacturaIVAOrigen[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaIVAOrigen");
                     GXUtil.WriteLogRaw("Old: ",Z491Factura_FacturaIVAOrigen);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A491Factura_FacturaIVAOrigen[0]);
                  }
                  if ( Z492Factura_FacturaTotalOrigen != T000Z2_A492Factura_FacturaTotalOrigen[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaTotalOrigen");
                     GXUtil.WriteLogRaw("Old: ",Z492Factura_FacturaTotalOrigen);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A492Factura_FacturaTotalOrigen[0]);
                  }
                  if ( Z493Factura_FacturaPeriodoContAno != T000Z2_A493Factura_FacturaPeriodoContAno[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaPeriodoContAno");
                     GXUtil.WriteLogRaw("Old: ",Z493Factura_FacturaPeriodoContAno);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A493Factura_FacturaPeriodoContAno[0]);
                  }
                  if ( Z494Factura_FacturaPeriodoContMes != T000Z2_A494Factura_FacturaPeriodoContMes[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaPeriodoContMes");
                     GXUtil.WriteLogRaw("Old: ",Z494Factura_FacturaPeriodoContMes);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A494Factura_FacturaPeriodoContMes[0]);
                  }
                  if ( Z495Factura_FacturaEsFacturable != T000Z2_A495Factura_FacturaEsFacturable[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaEsFacturable");
                     GXUtil.WriteLogRaw("Old: ",Z495Factura_FacturaEsFacturable);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A495Factura_FacturaEsFacturable[0]);
                  }
                  if ( StringUtil.StrCmp(Z496Factura_FacturaNumOrdenCompra, T000Z2_A496Factura_FacturaNumOrdenCompra[0]) != 0 )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaNumOrdenCompra");
                     GXUtil.WriteLogRaw("Old: ",Z496Factura_FacturaNumOrdenCompra);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A496Factura_FacturaNumOrdenCompra[0]);
                  }
                  if ( Z497Factura_FacturaDescuentos != T000Z2_A497Factura_FacturaDescuentos[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaDescuentos");
                     GXUtil.WriteLogRaw("Old: ",Z497Factura_FacturaDescuentos);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A497Factura_FacturaDescuentos[0]);
                  }
                  if ( Z498Factura_FacturaEditar != T000Z2_A498Factura_FacturaEditar[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaEditar");
                     GXUtil.WriteLogRaw("Old: ",Z498Factura_FacturaEditar);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A498Factura_FacturaEditar[0]);
                  }
                  if ( Z499Factura_FacturaError != T000Z2_A499Factura_FacturaError[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaError");
                     GXUtil.WriteLogRaw("Old: ",Z499Factura_FacturaError);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A499Factura_FacturaError[0]);
                  }
                  if ( StringUtil.StrCmp(Z501Factura_FacturaCodigoHES, T000Z2_A501Factura_FacturaCodigoHES[0]) != 0 )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaCodigoHES");
                     GXUtil.WriteLogRaw("Old: ",Z501Factura_FacturaCodigoHES);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A501Factura_FacturaCodigoHES[0]);
                  }
                  if ( StringUtil.StrCmp(Z502Factura_FacturaGlosa, T000Z2_A502Factura_FacturaGlosa[0]) != 0 )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaGlosa");
                     GXUtil.WriteLogRaw("Old: ",Z502Factura_FacturaGlosa);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A502Factura_FacturaGlosa[0]);
                  }
                  if ( Z503Factura_FacturaEstadoSII != T000Z2_A503Factura_FacturaEstadoSII[0] )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]Factura_FacturaEstadoSII");
                     GXUtil.WriteLogRaw("Old: ",Z503Factura_FacturaEstadoSII);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A503Factura_FacturaEstadoSII[0]);
                  }
                  if ( StringUtil.StrCmp(Z363DocumentoTributario_DocumentoTributarioCodigo, T000Z2_A363DocumentoTributario_DocumentoTributarioCodigo[0]) != 0 )
                  {
                     GXUtil.WriteLog("factura:[seudo value changed for attri]DocumentoTributario_DocumentoTributarioCodigo");
                     GXUtil.WriteLogRaw("Old: ",Z363DocumentoTributario_DocumentoTributarioCodigo);
                     GXUtil.WriteLogRaw("Current: ",T000Z2_A363DocumentoTributario_DocumentoTributarioCodigo[0]);
                  }
                  // However many fields differed, the user gets one "record was changed" message.
                  // AnyError is set, which stops the caller's chain before any write.
                  GX_msglist.addItem(context.GetMessage( "GXM_waschg", new   object[]  {"FACTURA"}), "RecordWasChanged", 1, "");
                  AnyError = 1;
               }
            }
         }
      }

      /// <summary>
      /// Validates the form values, inserts a new row and reads back the key the database
      /// generated. Each stage runs only while AnyError is still 0. The extended-table cursors are
      /// closed at the end on every path.
      /// </summary>
      protected void Insert0Z40( )
      {
         BeforeValidate0Z40( ) ;
         if ( AnyError == 0 )
         {
            CheckExtendedTable0Z40( ) ;
         }
         if ( AnyError == 0 )
         {
            // ZM0Z40(0) runs before the concurrency check. In insert mode that check compares
            // nothing, so the hooks that follow decide whether the insert goes ahead.
            ZM0Z40( 0) ;
            CheckOptimisticConcurrency0Z40( ) ;
            if ( AnyError == 0 )
            {
               AfterConfirm0Z40( ) ;
               if ( AnyError == 0 )
               {
                  BeforeInsert0Z40( ) ;
                  // Cursor 8 receives every column value, and each nullable column is preceded by
                  // its n-prefixed null flag. The key A348 is not sent, because the statement
                  // returns it.
                  if ( AnyError == 0 )
                  {
                     /* Using cursor T000Z10 */
                     pr_sc3.execute(8, new Object[] {A480Factura_FacturaFolioTributario, A349Factura_EntidadId, A350Factura_EntidadDireccionId, A481Factura_FacturaFechaEmision, A482Factura_FacturaFechaVencimiento, A483Factura_FacturaSubTotalAfecto, A484Factura_FacturaSubTotalExento, A485Factura_FacturaIVA, A486Factura_FacturaTotal, A487Factura_FacturaEstado, A488Factura_FacturaComprobantePago, A489Factura_FacturaSubTotalAfectoOrigen, A490Factura_FacturaSubTotalExentoOrigen, A491Factura_FacturaIVAOrigen, A492Factura_FacturaTotalOrigen, n493Factura_FacturaPeriodoContAno, A493Factura_FacturaPeriodoContAno, n494Factura_FacturaPeriodoContMes, A494Factura_FacturaPeriodoContMes, A495Factura_FacturaEsFacturable, n496Factura_FacturaNumOrdenCompra, A496Factura_FacturaNumOrdenCompra, n497Factura_FacturaDescuentos, A497Factura_FacturaDescuentos, A498Factura_FacturaEditar, n499Factura_FacturaError, A499Factura_FacturaError, A500Factura_FacturaArchivoBlob, n501Factura_FacturaCodigoHES, A501Factura_FacturaCodigoHES, n502Factura_FacturaGlosa, A502Factura_FacturaGlosa, n503Factura_FacturaEstadoSII, A503Factura_FacturaEstadoSII, A363DocumentoTributario_DocumentoTributarioCodigo});
                     // Copies the generated key and its null flag from the cursor's output arrays
                     // into the form fields. Later calls such as Update0Z40 or delete then address
                     // the new row.
                     A348Factura_FacturaId = T000Z10_A348Factura_FacturaId[0] ;
                     n348Factura_FacturaId = T000Z10_n348Factura_FacturaId[0] ;
                     // Sends the key back to the client as text. LTrimStr with length 10 and 0
                     // decimals turns a key of 42 into "42".
                     AssignAttri("", false, "A348Factura_FacturaId", StringUtil.LTrimStr( (decimal)(A348Factura_FacturaId), 10, 0));
                     pr_sc3.close(8);
                     // Marks FACTURA as changed in the smart cache, so cached query results for
                     // that table are not reused after this write.
                     dsSC3.SmartCacheProvider.SetUpdated("FACTURA") ;
                     if ( AnyError == 0 )
                     {
                        if ( AnyError == 0 )
                        {
                           // The success message is queued with its last argument set to true, and
                           // ResetCaption0Z0 then refreshes the caption.
                           GX_msglist.addItem(context.GetMessage( "GXM_sucadded", ""), "SuccessfullyAdded", 0, "", true);
                           ResetCaption0Z0( ) ;
                        }
                     }
                  }
                  else
                  {
                     // A failure in BeforeInsert0Z40 is also reported as an unexpected error, in
                     // addition to any message the hook itself added.
                     GX_msglist.addItem(context.GetMessage( "GXM_unexp", ""), 1, "");
                     AnyError = 1;
                  }
               }
            }
            else
            {
               // When the concurrency step sets AnyError, Load0Z40 runs instead of
               // AfterConfirm0Z40 and the insert.
               Load0Z40( ) ;
            }
            // EndLevel0Z40 runs whether the insert succeeded or failed, as long as validation
            // passed.
            EndLevel0Z40( ) ;
         }
         CloseExtendedTableCursors0Z40( ) ;
      }

      /// <summary>
      /// Follows the same validation chain as Insert0Z40. Here the concurrency check does compare
      /// against the stored row, and the statement updates an existing row by key instead of
      /// inserting one.
      /// </summary>
      protected void Update0Z40( )
      {
         BeforeValidate0Z40( ) ;
         if ( AnyError == 0 )
         {
            CheckExtendedTable0Z40( ) ;
         }
         if ( AnyError == 0 )
         {
            CheckOptimisticConcurrency0Z40( ) ;
            if ( AnyError == 0 )
            {
               AfterConfirm0Z40( ) ;
               if ( AnyError == 0 )
               {
                  BeforeUpdate0Z40( ) ;
                  // Cursor 9 takes the insert's column list without the blob. The key and its null
                  // flag come last, and they identify the row to update.
                  if ( AnyError == 0 )
                  {
                     /* Using cursor T000Z11 */
                     pr_sc3.execute(9, new Object[] {A480Factura_FacturaFolioTributario, A349Factura_EntidadId, A350Factura_EntidadDireccionId, A481Factura_FacturaFechaEmision, A482Factura_FacturaFechaVencimiento, A483Factura_FacturaSubTotalAfecto, A484Factura_FacturaSubTotalExento, A485Factura_FacturaIVA, A486Factura_FacturaTotal, A487Factura_FacturaEstado, A488Factura_FacturaComprobantePago, A489Factura_FacturaSubTotalAfectoOrigen, A490Factura_FacturaSubTotalExentoOrigen, A491Factura_FacturaIVAOrigen, A492Factura_FacturaTotalOrigen, n493Factura_FacturaPeriodoContAno, A493Factura_FacturaPeriodoContAno, n494Factura_FacturaPeriodoContMes, A494Factura_FacturaPeriodoContMes, A495Factura_FacturaEsFacturable, n496Factura_FacturaNumOrdenCompra, A496Factura_FacturaNumOrdenCompra, n497Factura_FacturaDescuentos, A497Factura_FacturaDescuentos, A498Factura_FacturaEditar, n499Factura_FacturaError, A499Factura_FacturaError, n501Factura_FacturaCodigoHES, A501Factura_FacturaCodigoHES, n502Factura_FacturaGlosa, A502Factura_FacturaGlosa, n503Factura_FacturaEstadoSII, A503Factura_FacturaEstadoSII, A363DocumentoTributario_DocumentoTributarioCodigo, n348Factura_FacturaId, A348Factura_FacturaId});
                     pr_sc3.close(9);
                     dsSC3.SmartCacheProvider.SetUpdated("FACTURA") ;
                     // A lock status sets AnyError. DeferredUpdate0Z40 then skips the blob write,
                     // and the code below adds an unexpected-error message as well.
                     if ( (pr_sc3.getStatus(9) == 103) )
                     {
                        GX_msglist.addItem(context.GetMessage( "GXM_lock", new   object[]  {"FACTURA"}), "RecordIsLocked", 1, "");
                        AnyError = 1;
                     }
                     // Writes the blob in its own statement after the main update.
                     DeferredUpdate0Z40( ) ;
                     if ( AnyError == 0 )
                     {
                        if ( AnyError == 0 )
                        {
                           // On success the row is reloaded by key, so the form shows what was
                           // stored.
                           getByPrimaryKey( ) ;
                           GX_msglist.addItem(context.GetMessage( "GXM_sucupdated", ""), "SuccessfullyUpdated", 0, "", true);
                           ResetCaption0Z0( ) ;
                        }
                     }
                     else
                     {
                        // Reached when AnyError was set after the update statement, for example by
                        // the lock check above.
                        GX_msglist.addItem(context.GetMessage( "GXM_unexp", ""), 1, "");
                        AnyError = 1;
                     }
                  }
               }
            }
            EndLevel0Z40( ) ;
         }
         CloseExtendedTableCursors0Z40( ) ;
      }

      /// <summary>
      /// Writes A500 for the row n348/A348 in a separate statement. It does nothing when an earlier
      /// step has already set AnyError, so a failed or locked update leaves the stored blob
      /// unchanged.
      /// </summary>
      protected void DeferredUpdate0Z40( )
      {
         if ( AnyError == 0 )
         {
            /* Using cursor T000Z12 */
            pr_sc3.execute(10, new Object[] {A500Factura_FacturaArchivoBlob, n348Factura_FacturaId, A348Factura_FacturaId});
            pr_sc3.close(10);
            dsSC3.SmartCacheProvider.SetUpdated("FACTURA") ;
         }
      }

      /// <summary>
      /// Deletes the current row, then moves the form either to the next record or to a blank
      /// insert form. Gx_mode is set to "DLT" and sent to the client first, so the hooks and checks
      /// that follow run in delete mode.
      /// </summary>
      protected void delete( )
      {
         Gx_mode = "DLT";
         AssignAttri("", false, "Gx_mode", Gx_mode);
         BeforeValidate0Z40( ) ;
         if ( AnyError == 0 )
         {
            // Unlike insert and update, delete does not call CheckExtendedTable0Z40. It goes
            // straight from validation to the concurrency check against the stored row.
            CheckOptimisticConcurrency0Z40( ) ;
         }
         if ( AnyError == 0 )
         {
            // OnDeleteControls0Z40 refuses the delete when referencing rows exist.
            // AfterConfirm0Z40 still runs even when that check set AnyError, but the delete itself
            // is then skipped.
            OnDeleteControls0Z40( ) ;
            AfterConfirm0Z40( ) ;
            if ( AnyError == 0 )
            {
               BeforeDelete0Z40( ) ;
               // Cursor 11 deletes by the key and its null flag only; no other column value is
               // sent.
               if ( AnyError == 0 )
               {
                  /* Using cursor T000Z13 */
                  pr_sc3.execute(11, new Object[] {n348Factura_FacturaId, A348Factura_FacturaId});
                  pr_sc3.close(11);
                  dsSC3.SmartCacheProvider.SetUpdated("FACTURA") ;
                  if ( AnyError == 0 )
                  {
                     if ( AnyError == 0 )
                     {
                        // After a successful delete the form moves on. With no next record
                        // (RcdFound40 == 0) it is cleared and set to "INS" for a new entry;
                        // otherwise the next record is loaded by key and the mode becomes "UPD".
                        move_next( ) ;
                        if ( RcdFound40 == 0 )
                        {
                           InitAll0Z40( ) ;
                           Gx_mode = "INS";
                           AssignAttri("", false, "Gx_mode", Gx_mode);
                        }
                        else
                        {
                           getByPrimaryKey( ) ;
                           Gx_mode = "UPD";
                           AssignAttri("", false, "Gx_mode", Gx_mode);
                        }
                        // The success message is queued only after the navigation, so it appears
                        // on the record or blank form the user lands on.
                        GX_msglist.addItem(context.GetMessage( "GXM_sucdeleted", ""), "SuccessfullyDeleted", 0, "", true);
                        ResetCaption0Z0( ) ;
                     }
                  }
                  else
                  {
                     // Reached when AnyError is non-zero right after the delete statement.
                     GX_msglist.addItem(context.GetMessage( "GXM_unexp", ""), 1, "");
                     AnyError = 1;
                  }
               }
            }
         }
         // EndLevel0Z40 must see delete mode, even though the navigation above may have switched
         // Gx_mode to "INS" or "UPD". The mode is saved in sMode40, forced to "DLT" for the call,
         // then restored and sent to the client again.
         sMode40 = Gx_mode;
         Gx_mode = "DLT";
         AssignAttri("", false, "Gx_mode", Gx_mode);
         EndLevel0Z40( ) ;
         Gx_mode = sMode40;
         AssignAttri("", false, "Gx_mode", Gx_mode);
      }

      /// <summary>
      /// Blocks the delete while related "Tesoreria Pago" rows still reference this key.
      /// </summary>
      protected void OnDeleteControls0Z40( )
      {
         // standaloneModal runs first, and if it sets AnyError the reference lookup is skipped.
         standaloneModal( ) ;
         if ( AnyError == 0 )
         {
            /* Using cursor T000Z14 */
            pr_sc3.execute(12, new Object[] {n348Factura_FacturaId, A348Factura_FacturaId});
            // Cursor 12 looks up rows that reference the key. Only status 101 lets the delete
            // continue; any other status gives the "cannot delete referenced record" message and
            // sets AnyError.
            if ( (pr_sc3.getStatus(12) != 101) )
            {
               GX_msglist.addItem(context.GetMessage( "GXM_del", new   object[]  {"Tesoreria Pago"}), "CannotDeleteReferencedRecord", 1, "");
               AnyError = 1;
            }
            // Cursor 12 is closed whether or not a referencing row was found.
            pr_sc3.close(12);
         }
      }

   }

}
