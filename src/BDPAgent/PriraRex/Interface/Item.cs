/*
 * One line of a check, identified by EntryId, with a price and a quantity held as two integers.
 * Modifiers holds further Items, so an item forms a tree; the constructor starts that list empty.
 */
using System;
using System.Collections.Generic;

namespace PriraRex.Interface
{
    public class Item
    {
        public string ItemId { get; set; }
        public string ItemName { get; set; }
        public Guid EntryId { get; set; }
        public int QuantityNumerator { get; set; }
        public int QuantityDenominator { get; set; }
        public decimal Price { get; set; }
        public List<Item> Modifiers { get; set; }

        public Item()
        {
            Modifiers = new List<Item>();
        }
    }
}
