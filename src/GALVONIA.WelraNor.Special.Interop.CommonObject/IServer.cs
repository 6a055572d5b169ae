/*
 * Exposes the server's version as a System.Version.
 */
using System;

namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public interface IServer
    {
        Version ServerVersion { get; }
    }
}
