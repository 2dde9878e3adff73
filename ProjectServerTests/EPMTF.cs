/*
 * Defines EPMTF, a marker attribute with no members or settings.
 */
using System;


namespace ProjectServerTests
{
    public class EPMTF : Attribute
    {
        public EPMTF()
        {

        }
    }
}
