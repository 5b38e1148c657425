/*
 * Message-carrying exception, caught and ignored by AssignTranslatedTextToProperties.
 */
using System;

namespace SytaVan
{
    public class I18NException : System.Exception
    {
        public I18NException() : base()
        {
        }
        public I18NException(string message) : base(message)
        {
        }
        
    }
}
