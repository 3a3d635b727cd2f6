using System;
using System.Collections.Generic;
using System.Net.Http;
using Xunit;

namespace Telerik.SplitterExamplesCSharp.Tests
{
    /// <summary>
    /// Opens pages of the running C# site (see README.md).
    /// </summary>
    public class SiteClient
    {
        private readonly HttpClient client = new HttpClient()
        {
            BaseAddress = new Uri("http://127.0.0.1:8082/")
        };
        public string Open(string pagePath)
        {
            return Read(client.GetAsync(pagePath).Result);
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
    }
}
