using System;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    internal enum MasterSecretRenewalResult
    {
        Successfull,
        ClientNotTrusted,
        ErrorOnClient
    }

    internal delegate void MasterSecretRenewalFinishedEventHandler(Object sender,
        MasterSecretRenewalFinishedEventArgs e);

    internal interface ICryptography
    {
        void InitiateMasterSecretRenewal(SecureByteArray premasterSecret);
        event MasterSecretRenewalFinishedEventHandler MasterSecretRenewalFinished;
        IMSR MSR { get; }
    }
}
