/*
 * Holds one symbol's news fields in a dictionary keyed by lower-case field names, each preset to
 * "Retrieving Data..." until the constructor overwrites it with supplied values. QuoteTags maps
 * single-character tags to those field names, and Keys maps user-facing aliases to them. GetValue
 * lower-cases the requested field and returns "--" when no such key is stored.
 */
using System;
using System.Collections.Generic;

namespace MelmeTor.RtdServer
{
    public class NewsQuote
    {
        /// <summary>
        /// Store news values
        /// </summary>
        protected Dictionary<string, object> values = new Dictionary<string, object> 
        {
            { "description", "Retrieving Data..." },
            { "publisher code", "Retrieving Data..." },
            { "title", "Retrieving Data..." },
            { "published time", "Retrieving Data..." },
            { "category name", "Retrieving Data..." },
            { "id", "Retrieving Data..." },
            { "publisher", "Retrieving Data..." },
            { "source", "Retrieving Data..." },
            { "url", "Retrieving Data..." },
            { "priority", "Retrieving Data..." },
            { "symbol", "Retrieving Data..." }
        };

        /// <summary>
        /// Quote fields tags
        /// </summary>
        public static readonly Dictionary<string, string> QuoteTags = new Dictionary<string, string>
        {
            {"B", "description"},
            {"C", "publisher code"},
            {"D", "title"},
            {"F", "published time"},
            {"G", "category name"},
            {"I", "id"},
            {"N", "publisher"},
            {"S", "source"},
            {"U", "url"},
            {"Y", "priority"},
            {"#", "symbol"}
        };


        /// <summary>
        /// Maps field names, already lower-cased by the caller, to the stored keys. For example
        /// "website" gives "url" and "article" gives "description". Each stored name also maps to
        /// itself, so any listed alias resolves to a key that values holds.
        /// </summary>
        public static Dictionary<string, string> Keys = new Dictionary<string, string>
        {
            {"description", "description"},
            {"latest article", "description"},
            {"article", "description"},
            {"publisher", "publisher"},
            {"name of publisher", "publisher"},
            {"publisher code", "publisher code"},
            {"title", "title"},
            {"article title", "title"},
            {"source", "source"},
            {"published time", "published time"},
            {"category name", "category name"},
            {"id", "id"},
            {"url", "url"},
            {"website", "url"},
            {"priority", "priority"},
            {"symbol", "symbol"}
        };

        /// <summary>
        /// Each supplied pair overwrites or adds an entry, and fields it does not mention keep
        /// their placeholder. An empty dictionary, as ConnectData passes, leaves every placeholder
        /// in place. Keys are stored as given, so only lower-case keys can be reached by GetValue.
        /// </summary>
        public NewsQuote(Dictionary<string, object> values)
        {
            if (values.Count > 0)
            {
                foreach(var pair in values)
                {
                    this.values[pair.Key] = pair.Value;
                }
            }
        }

        /// <summary>
        /// Get quote by field (publisher code, latest news...)
        /// </summary>
        /// <param name="field">Requested key</param>
        /// <returns>Stored value, or -- if the key is unknown</returns>
        public object GetValue(string field)
        {
            // Stored keys are lower case, so lookups are case-insensitive; a null field throws
            // here.
            field = field.ToLower();
            if (values.ContainsKey(field))
            {
                return values[field];
            }

            // RtdNews also returns "--" for symbols it does not track, so a cell shows the same
            // marker for an unknown field or an unknown symbol.
            return "--";
        }
    }
}
