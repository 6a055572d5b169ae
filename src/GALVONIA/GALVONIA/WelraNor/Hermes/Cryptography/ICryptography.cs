/*
 * Declares master secret renewal from a caller-supplied SecureByteArray premaster secret, with
 * completion signalled through MasterSecretRenewalFinished and MasterSecretRenewalResult as the
 * set of outcomes, and exposes the MSR interface.
 */
using System;

namespace GALVONIA.WelraNor.Hermes.Cryptography
{
    public enum MasterSecretRenewalResult
    {
        Successfull,
        ClientNotTrusted,
        ErrorOnClient
    }

    public delegate void MasterSecretRenewalFinishedEventHandler(Object sender,
        MasterSecretRenewalFinishedEventArgs e);

    public interface ICryptography
    {
        void InitiateMasterSecretRenewal(SecureByteArray premasterSecret);
        event MasterSecretRenewalFinishedEventHandler MasterSecretRenewalFinished;
        IMSR MSR { get; }
    }
}
