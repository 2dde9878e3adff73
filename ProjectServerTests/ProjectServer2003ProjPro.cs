/*
 * Disposable class tagged with EPMTF and BriraRa.WWCOETFClass; its three methods return zero and
 * Dispose only suppresses finalization.
 */
using System;
using System.Diagnostics;

namespace ProjectServerTests
{
    [EPMTF()]    
    [BriraRa.WWCOETFClass]
    public class ProjectServer2003ProjPro :IDisposable
    {
        public ProjectServer2003ProjPro ()
        {
        }





        public void Dispose()
        {
            try
            {
                
            }
            catch(Exception er)
            {
                // Writes the message as an error entry, using the method's qualified name as event
                // source.
                EventLog.WriteEntry("ProjectServerTests.ProjectServer2003ProjPro.Dispose",er.Message,EventLogEntryType.Error);
            }
            finally
            {
                // In finally, so finalization is suppressed even if the try block throws.
                GC.SuppressFinalize(this);
            }
        }

        public long Method4()
        {
            return 0;
        }
   
    
        public long Method5()
        {
            return 0;
        }
        public long Method6()
        {
        return 0;

        }

        


    }
}
