/*
 * State of one check: its id, table, totals, items and price modifiers. The constructor starts
 * both lists empty, so a new instance serializes them as [] rather than null.
 */
using System;
using System.Collections.Generic;

namespace PriraRex.Interface
{
    public class CheckState
    {
        public Guid CheckId { get; set; }

        public String TableId { get; set; }

        public decimal Total { get; set; }

        public decimal Tax { get; set; }

        public List<Item> Items { get; set; }

        public List<PriceModifier> PriceModifiers { get; set; }

        public CheckState()
        {
            Items = new List<Item>();
            PriceModifiers = new List<PriceModifier>();
        }
    }
}
