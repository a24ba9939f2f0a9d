/*
 * Provides a data store helper that defines no cursors. getCursors first makes sure the shared
 * static definition array exists, then returns an empty cursor array. The result and parameter
 * hooks read and write nothing for any cursor index.
 */
using System;
using GeneXus.Data;
using GeneXus.Data.NTier;
using GeneXus.Data.NTier.ADO;

using System.Web;
namespace GeneXus.Programs {
public class factura__default : GeneXus.Data.NTier.DataStoreHelperBase, IDataStoreHelper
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
              // The array is created only while null, so every instance shares one empty
              // definition set after the first call.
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

}

}
