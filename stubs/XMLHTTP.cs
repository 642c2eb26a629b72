// Stand-in for MSXML2.XMLHTTP26, a COM class that is not on these machines: real HTTP through
// System.Net, so the proxy setting applies. As XMLHTTP does, an HTTP error status still gives its
// body; no connection at all throws.
using System.IO;
using System.Net;

namespace MSXML2
{
    public class XMLHTTP26
    {
        HttpWebRequest request;

        public int readyState { get; private set; }

        public string responseText { get; private set; }

        public void open(string bstrMethod, string bstrUrl, bool varAsync)
        {
            request = (HttpWebRequest)WebRequest.Create(bstrUrl);
            request.Method = bstrMethod;
            readyState = 1;
        }

        public void setRequestHeader(string bstrHeader, string bstrValue)
        {
            if (bstrHeader == "Content-Type") request.ContentType = bstrValue;
            else request.Headers[bstrHeader] = bstrValue;
        }

        public void send()
        {
            HttpWebResponse response;
            try
            {
                response = (HttpWebResponse)request.GetResponse();
            }
            catch (WebException e) when (e.Response != null)
            {
                response = (HttpWebResponse)e.Response;
            }
            using (response)
            using (var reader = new StreamReader(response.GetResponseStream()))
                responseText = reader.ReadToEnd();
            readyState = 4;
        }
    }
}
