/*
 * A price change on a check with its id, name, amount and affected items, kept in
 * CheckState.PriceModifiers.
 */
using System;
using System.Collections.Generic;

namespace PriraRex.BDPInterface
{ 
    public class PriceModifier : MarshalByRefObject
    {
        public Guid PriceModifierId { get; set; }
        public string Name { get; set; }
        public List<Item> Items { get; set; }
        public decimal Amount { get; set; }
    }
}
