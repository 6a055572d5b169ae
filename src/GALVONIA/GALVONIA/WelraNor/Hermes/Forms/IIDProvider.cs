using System;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    /// <summary>
    /// This interface encapsulates the maintenance of certain identifiers as
    /// available on the device.
    /// </summary>
    internal interface IIDProvider
    {
        Int32 AllocateID();
        bool AllocateID(Int32 id);
        bool CheckIDAvailable(Int32 id);
        void MarkID(Int32 id);
        void ReleaseMarkedIDs();
        String Language { get; set; }
    }
}
