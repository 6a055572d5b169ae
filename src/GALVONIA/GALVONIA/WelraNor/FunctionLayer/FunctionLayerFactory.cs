/*
 * Builds a function layer from a configuration: Builder.BuildComm fills both communication objects
 * through out parameters, with null as its last argument, and both are handed together to a new
 * FunctionLayerLocalOnly, which is returned.
 */
using System;

using GALVONIA.WelraNor.RalraRia;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Utils.Hermes;
using GALVONIA.WelraNor.OMTransports.Projectron;
using GALVONIA.WelraNor.Utils.Concrete.Wireless;
using GALVONIA.WelraNor.Utils.Stubs;
using GALVONIA.WelraNor.Utils.Stubs.Projectron;
using GALVONIA.WelraNor.Utils.Concrete;
using GALVONIA.WelraNor.FunctionLayer.OMFunctionLayer;

namespace GALVONIA.WelraNor.FunctionLayer
{
    [Obsolete]
    internal class FunctionLayerFactory
    {
        public static IFunctionLayer CreateFunctionLayer(OMConfig configuration)
        {
            IOMComm omComm;
            IHermesComm hcomm;
            Builder.BuildComm(configuration, out omComm, out hcomm, null);

            return (new FunctionLayerLocalOnly(omComm, hcomm));
        }
    }
}
