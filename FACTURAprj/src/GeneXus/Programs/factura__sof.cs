/*
 * Provides a data store helper bound to the store named SOF that defines no cursors. getCursors
 * ensures the shared static definition array exists, then returns an empty cursor array. The
 * result and parameter hooks do nothing for any cursor index.
 */
using System;
using GeneXus.Data;
using GeneXus.Data.NTier;
using GeneXus.Data.NTier.ADO;

using System.Web;
namespace GeneXus.Programs {
public class factura__sof : GeneXus.Data.NTier.DataStoreHelperBase, IDataStoreHelper
{
        static GeneXus.Data.NTier.ADO.CursorDef[] def;
        public ICursor[] getCursors( )
        {
              cursorDefinitions();
              return new Cursor[] {
               };
        }

        private void cursorDefinitions( )
        {
              // The array is created only on the first call, while it is still null, and later
              // instances reuse it.
              if ( def == null )
              {
                   def = new GeneXus.Data.NTier.ADO.CursorDef[] {
               };
              }
        }

        public void getResults( int cursor ,
                                IFieldGetter rslt ,
                                Object[] buf )
        {
        }

        public void setParameters( int cursor ,
                                   IFieldSetter stmt ,
                                   Object[] parms )
        {
        }

        /// <summary>
        /// Gives the fixed name of the store this helper serves.
        /// </summary>
        public string getDataStoreName( )
        {
              return "SOF";
        }

}

}
