/*
 * Builds a lookup of image resources from the image files of a ResourcesPathInfo, reading each
 * file name as a hexadecimal ID. The lookup is filled once at construction. The indexer throws for
 * an ID that has no file.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Globalization;

namespace GALVONIA.WelraNor.Hermes.Resources
{
    public class Images
    {
        internal Images(ResourcesPathInfo resInfo)
        {
            _resInfo = resInfo;
            this.Init();
        }

        private Dictionary<int, Image> _images = new Dictionary<int, Image>();

        ResourcesPathInfo _resInfo;


        private void Init()
        {
            _images.Clear();

            foreach (FileInfo f in _resInfo.GetImageFiles())
            {
                // HexNumber accepts only hex digits, so a file named 1A2F gives 0x1A2F = 6703. A
                // name with an extension, such as 1A2F.png, throws FormatException. A value above
                // 0xFFFF makes the Image constructor throw, and a duplicate ID makes Add throw.
                int id = int.Parse(f.Name, NumberStyles.HexNumber);
                _images.Add(id, new Image(id));
            }
        }

        public Image this[int id]
        {
            get
            {
                Image res;
                if (this._images.TryGetValue(id, out res))
                    return res;
                // Throws instead of returning null. The X4 format prints the ID as four hex
                // digits, for example 0x00FF.
                throw new InvalidOperationException(String.Format("The image resource with the id 0x{0:X4} does not exist", id));
            }

        }

    }
}
