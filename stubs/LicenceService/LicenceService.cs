// Stand-in for the licence service (com.evratix.www.Service, a server that can't be had here).
// It listens on 127.0.0.1 (the app.config's service URL points here) and refuses every request
// with a SOAP fault, so the program never receives a company id or licence from it.
using System;
using System.Net;
using System.Text;

namespace LicenceService
{
    public static class Program
    {
        private const string Refusal =
            "<?xml version=\"1.0\" encoding=\"utf-8\"?>" +
            "<soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\"><soap:Body><soap:Fault>" +
            "<faultcode>soap:Server</faultcode><faultstring>Registration refused.</faultstring>" +
            "</soap:Fault></soap:Body></soap:Envelope>";

        public static void Main(string[] args)
        {
            string sPrefix = args.Length > 0 ? args[0] : "http://127.0.0.1:8733/reg/";
            HttpListener oListener = new HttpListener();
            oListener.Prefixes.Add(sPrefix);
            oListener.Start();
            Console.WriteLine("Licence service stand-in refusing every request on " + sPrefix);
            while (true)
            {
                HttpListenerContext oContext = oListener.GetContext();
                byte[] body = Encoding.UTF8.GetBytes(Refusal);
                oContext.Response.StatusCode = 500;
                oContext.Response.ContentType = "text/xml; charset=utf-8";
                oContext.Response.ContentLength64 = body.Length;
                oContext.Response.OutputStream.Write(body, 0, body.Length);
                oContext.Response.Close();
            }
        }
    }
}
