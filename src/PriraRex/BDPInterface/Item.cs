/*
 * One line on a check, with price fields, a fractional quantity and nested modifier items.
 */
using System;
using System.Collections.Generic;

namespace PriraRex.BDPInterface
{ 
    public class Item : MarshalByRefObject, ICloneable
    {
        public string ItemId { get; set; }
        public string ItemName { get; set; }
        public Guid EntryId { get; set; }
        public int QuantityNumerator { get; set; }
        public int QuantityDenominator { get; set; }

        /// <summary>
        /// Quantity is numerator over denominator, e.g. 3/2 gives 1.5. A zero denominator yields 1
        /// whatever the numerator, so 0/0 reads as one unit.
        /// </summary>
        public decimal Quantity
        {
            get
            {
                if (QuantityDenominator != 0)
                {
                    return (decimal)this.QuantityNumerator / (decimal)this.QuantityDenominator;
                }
                return 1;
            }
        }

        public decimal Price { get; set; }
        public decimal NetPrice { get; set; }
        public decimal OriginalPrice { get; set; }

        public List<Item> Modifiers { get; set; }

        public Item()
        {
            Modifiers = new List<Item>();
        }

        /// <summary>
        /// The copy is shallow. Modifiers is the same list object, so changing the clone's
        /// modifiers also changes the original's.
        /// </summary>
        public object Clone()
        {
            var clon = new Item
            {
                EntryId = EntryId,
                ItemId = ItemId,
                ItemName = ItemName,
                Price = Price, 
                OriginalPrice = OriginalPrice,
                NetPrice = NetPrice,
                QuantityDenominator = QuantityDenominator,
                QuantityNumerator = QuantityNumerator,
                Modifiers = Modifiers
            };
            return clon;
        }

        /// <summary>
        /// Reports the modifier count as 0 when Modifiers has been set to null.
        /// </summary>
        public override string ToString()
        {
            return String.Format("{0} ({1},{2}) Price: {3}, Net: {4}, Qty: {5} #Mods: {6}", 
                ItemName, ItemId, EntryId, Price, NetPrice, Quantity, Modifiers!=null ? Modifiers.Count : 0);
        }
    }
}
