using System;

namespace BriraRa {
    /// <summary>
    /// Marks a class for the framework to pick up.
    /// </summary>
    [AttributeUsage(AttributeTargets.Class)]
    public class WWCOETFClass : System.Attribute {
        public WWCOETFClass() {
        }
    }

    // AllowMultiple = true enables multiple parameters.  Set to false if you only want one line for each parameter
    [AttributeUsage(AttributeTargets.Constructor | AttributeTargets.Method, AllowMultiple = true)]
    public class WWCOETFParameter : System.Attribute {
        /// <summary>
        /// Fields start as empty strings rather than null, so an attribute built with the
        /// parameterless constructor reports "" for Name and DefaultValue.
        /// </summary>
        private string nameVal = "";
        private bool reqVal = true;
        private string defVal = "";

        public WWCOETFParameter() {
        }

        public WWCOETFParameter(string name, bool required) {
            Name = name;
            Required = required;
        }

        /// <summary>
        /// Required keeps its initializer value true here, so supplying a default does not make the
        /// parameter optional; use the three-argument form to set both.
        /// </summary>
        public WWCOETFParameter(string name, string defaultValue) {
            Name = name;
            DefaultValue = defaultValue;
        }

        public WWCOETFParameter(string name, bool required, string defaultValue) {
            Name = name;
            Required = required;
            DefaultValue = defaultValue;
        }

        public string Name { get { return nameVal; } set { nameVal = value; } }

        public bool Required { get { return reqVal; } set { reqVal = value; } }

        public string DefaultValue { get { return defVal; } set { defVal = value; } }
    }
}
