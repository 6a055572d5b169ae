/*
 * Exception that carries an HTTP status code and an optional description, so REST handlers can
 * report a failure as a response status.
 */
using System;
using System.Net;

namespace GALVONIA.WelraNor.CMC.REST
{
    internal class RESTException : Exception
    {
        public HttpStatusCode Code;
        public string Description;

        public RESTException(HttpStatusCode code, string description)
        {
            Code = code;
            Description = description;
        }

        public RESTException(HttpStatusCode code) : this(code, null)
        {

        }
    }
}
