using System;
using BriraRa;

namespace BriraRaExample
{
    /// <summary>
    /// A test class the controller lists: marked with WWCOETFClass, one public constructor and a
    /// Dispose. Each public method is a command; WWCOETFParameter on a constructor or method gives
    /// the Test tab each parameter's default and whether it must be entered.
    /// </summary>
    [WWCOETFClass]
    public class OrderTests : IDisposable
    {
        private readonly string server;

        [WWCOETFParameter("server", true, "localhost")]
        public OrderTests(string server)
        {
            this.server = server;
        }

        // customer must be entered; quantity starts at 1; rush is a Boolean, entered with a check box.
        [WWCOETFParameter("customer", true)]
        [WWCOETFParameter("quantity", false, "1")]
        [WWCOETFParameter("rush", false, "False")]
        public string PlaceOrder(string customer, int quantity, bool rush)
        {
            return server + ": " + quantity + " for " + customer + (rush ? " (rush)" : "");
        }

        [WWCOETFParameter("orderId", false, "100")]
        public bool CancelOrder(int orderId)
        {
            return orderId > 0;
        }

        public void Dispose()
        {
        }
    }
}
