using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Net.Http;
using System.Text.RegularExpressions;
using Xunit;

namespace Telerik.SplitterExamplesCSharp.Tests
{
    /// <summary>
    /// Opens pages of the running C# site (see README.md) and posts their form back as a browser
    /// would, keeping the session cookie.
    /// </summary>
    public class SiteClient
    {
        private readonly HttpClient client = new HttpClient(new HttpClientHandler { CookieContainer = new CookieContainer() })
        {
            BaseAddress = new Uri("http://127.0.0.1:8082/")
        };
        private string path;
        private string html;

        public string Open(string pagePath)
        {
            path = pagePath;
            return html = Read(client.GetAsync(path).Result);
        }

        /// <summary>
        /// Sends the page's hidden fields back with one more field: a button's name and text, or
        /// a list's name and the chosen value.
        /// </summary>
        public string PostBack(string name, string value)
        {
            var fields = new Dictionary<string, string>();
            foreach (Match m in Regex.Matches(html, "<input type=\"hidden\" name=\"([^\"]+)\" id=\"[^\"]+\" value=\"([^\"]*)\""))
                fields[m.Groups[1].Value] = WebUtility.HtmlDecode(m.Groups[2].Value);
            fields[name] = value;
            return html = Read(client.PostAsync(path, new FormUrlEncodedContent(fields)).Result);
        }

        private static string Read(HttpResponseMessage response)
        {
            string body = response.Content.ReadAsStringAsync().Result;
            Assert.True(response.IsSuccessStatusCode, (int)response.StatusCode + "\n" + body);
            return body;
        }

        public static void AssertIdsInOrder(string html, IEnumerable<string> ids)
        {
            int at = 0;
            foreach (string id in ids)
            {
                int found = html.IndexOf(" id=\"" + id + "\"", at, StringComparison.Ordinal);
                Assert.True(found >= 0, id + " is missing or out of order");
                at = found;
            }
        }

        /// <summary>
        /// The panes and split bars from the given splitter on, each named by its id, else by its
        /// label, else by its kind.
        /// </summary>
        public static string[] ItemsFrom(string html, string splitterId)
        {
            string rest = html.Substring(html.IndexOf(" id=\"" + splitterId + "\"", StringComparison.Ordinal));
            return Regex.Matches(rest, "<div (?:id=\"(?<id>[^\"]+)\" )?class=\"(?<kind>RadPane|RadSplitBar)\"[^>]*>\\s*(?:<span>(?<text>[^<]*)</span>)?")
                .Select(m => m.Groups["id"].Success ? m.Groups["id"].Value : m.Groups["text"].Success ? m.Groups["text"].Value : m.Groups["kind"].Value)
                .ToArray();
        }

        public static string[] Tabs(string html)
        {
            return Regex.Matches(html, "class=\"RadSlidingTab\">([^<]*)<").Select(m => m.Groups[1].Value).ToArray();
        }
    }
}
