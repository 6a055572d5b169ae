/*
 * A price change on a check's items. Unlike CheckState's lists, Items here stays null unless it is
 * set.
 */
using System;
using System.Collections.Generic;

namespace PriraRex.Interface
{
    public class PriceModifier
    {
        public Guid PriceModifierId { get; set; }

        public string Name { get; set; }

        public List<Item> Items { get; set; }

        public decimal Amount { get; set; }
    }
}
