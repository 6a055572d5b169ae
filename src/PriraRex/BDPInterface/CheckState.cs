/*
 * Snapshot of a check passed to the uploader on finalize and print. As a MarshalByRefObject, it
 * reaches the agent domain as a proxy.
 */
using System;
using System.Collections.Generic;

namespace PriraRex.BDPInterface
{
    public class CheckState : MarshalByRefObject
    {
        public Guid CheckId { get; set; }
        public string TableId { get; set; }
        public decimal Total { get; set; }
        public decimal Tax { get; set; }
        public List<Item> Items { get; set; }
        public List<PriceModifier> PriceModifiers { get; set; }

        /// <summary>
        /// Both lists start empty so consumers see zero entries instead of null. The setters still
        /// accept null, which ToString reports as a count of 0.
        /// </summary>
        public CheckState()
        {
            Items = new List<Item>();
            PriceModifiers = new List<PriceModifier>();
        }

        public override string ToString()
        {
            return String.Format("{{ CheckId: {0}, TableId: {1}, Total: {2}, Tax: {3}, #Items: {4}, #PriceMods: {5} }}",
                CheckId, TableId, Total, Tax, Items != null ? Items.Count : 0, PriceModifiers!=null ? PriceModifiers.Count : 0);
        }
    }
}
