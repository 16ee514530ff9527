// Stand-in for the FIX gateway, the outside service that routes the orders to the brokers over FIX. A FIX
// gateway commands other machines and is not rebuilt: this plain stand-in hosts the gateway's contract
// (IFIXService, namespace http://tempuri.org/, as the client proxy FIXService.FIXServiceClient calls it)
// over BasicHttp, with CheckConnection alone, the one member the code calls: while it runs it answers that
// the gateway is connected. Each call is written to the console.
// Run: FixGateway.exe [address]   (http://localhost:8099/FixService unless told another)
using System;
using System.ServiceModel;
using System.Threading;

namespace FixGateway
{
    [ServiceContract(Name = "IFIXService", Namespace = "http://tempuri.org/")]
    public interface IFIXService
    {
        [OperationContract]
        bool CheckConnection();
    }

    [ServiceBehavior(InstanceContextMode = InstanceContextMode.Single)]
    public class Gateway : IFIXService
    {
        private readonly ServiceHost _host;

        public Gateway(string address)
        {
            _host = new ServiceHost(this);
            _host.AddServiceEndpoint(typeof(IFIXService), new BasicHttpBinding(), address);
        }

        public bool CheckConnection()
        {
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") + " CheckConnection: connected");
            return true;
        }

        public void Start()
        {
            _host.Open();
        }

        public void Stop()
        {
            _host.Close();
        }

        public static void Main(string[] args)
        {
            string address = args.Length > 0 ? args[0] : "http://localhost:8099/FixService";
            new Gateway(address).Start();
            Console.WriteLine("FIX gateway stand-in listening on " + address);
            Thread.Sleep(Timeout.Infinite);
        }
    }
}
