// Stand-in for Enterprise Library's WCF exception shielding
// (Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF.ExceptionShieldingAttribute): on a service
// contract it turns every exception an operation lets escape into a fault that carries none of the server's
// exception details. The caller gets the operation's declared fault type (a new, empty detail) or a plain
// fault, with a reason that names an error ID; the server writes the exception under that ID to the trace.
// A FaultException the operation throws itself goes out unchanged.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.ServiceModel;
using System.ServiceModel.Channels;
using System.ServiceModel.Description;
using System.ServiceModel.Dispatcher;

namespace Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF
{
    [AttributeUsage(AttributeTargets.Class | AttributeTargets.Interface, AllowMultiple = false)]
    public sealed class ExceptionShieldingAttribute : Attribute, IContractBehavior
    {
        /// <summary>
        /// In this stub the policy name only appears in the trace line; Enterprise Library runs the
        /// exception through the exception handling policy configured under that name, and its
        /// handlers decide which fault goes out.
        /// </summary>
        private readonly string _policyName;

        public ExceptionShieldingAttribute() : this("WCF Exception Shielding") { }

        public ExceptionShieldingAttribute(string exceptionPolicyName)
        {
            _policyName = exceptionPolicyName;
        }

        public void AddBindingParameters(ContractDescription contractDescription, ServiceEndpoint endpoint, BindingParameterCollection bindingParameters) { }

        public void ApplyClientBehavior(ContractDescription contractDescription, ServiceEndpoint endpoint, ClientRuntime clientRuntime) { }

        public void ApplyDispatchBehavior(ContractDescription contractDescription, ServiceEndpoint endpoint, DispatchRuntime dispatchRuntime)
        {
            dispatchRuntime.ChannelDispatcher.ErrorHandlers.Add(new ShieldingErrorHandler(contractDescription, _policyName));
        }

        public void Validate(ContractDescription contractDescription, ServiceEndpoint endpoint) { }

        private sealed class ShieldingErrorHandler : IErrorHandler
        {
            private readonly Dictionary<string, FaultDescription> _faultsByAction = new Dictionary<string, FaultDescription>();
            private readonly string _policy;

            public ShieldingErrorHandler(ContractDescription contract, string policy)
            {
                _policy = policy;
                foreach (OperationDescription operation in contract.Operations)
                {
                    if (operation.Faults.Count == 0 || operation.Messages.Count == 0) continue;
                    string action = operation.Messages[0].Action;
                    // Only an operation's first declared fault is used, found by request action;
                    // in Enterprise Library a fault contract handler in the policy names the fault
                    // type and can copy exception properties into it.
                    if (action != null && !_faultsByAction.ContainsKey(action)) _faultsByAction.Add(action, operation.Faults[0]);
                }
            }

            public bool HandleError(Exception error) { return true; }

            public void ProvideFault(Exception error, MessageVersion version, ref Message fault)
            {
                if (error is FaultException) return;
                Guid errorId = Guid.NewGuid();
                Trace.TraceError("{0} [{1}] error ID {2}: {3}", DateTime.Now, _policy, errorId, error);
                var reason = new FaultReason("The service could not complete the request. Report error ID " + errorId + " to the administrator.");

                FaultException shielded;
                string action = null;
                FaultDescription declared;
                OperationContext context = OperationContext.Current;
                if (context != null && context.IncomingMessageHeaders != null && context.IncomingMessageHeaders.Action != null
                    && _faultsByAction.TryGetValue(context.IncomingMessageHeaders.Action, out declared) && declared.DetailType != null)
                {
                    object detail = Activator.CreateInstance(declared.DetailType);
                    shielded = (FaultException)Activator.CreateInstance(typeof(FaultException<>).MakeGenericType(declared.DetailType),
                        detail, reason, FaultCode.CreateSenderFaultCode(null), declared.Action);
                    action = declared.Action;
                }
                else
                {
                    shielded = new FaultException(reason, FaultCode.CreateSenderFaultCode(null));
                }
                fault = Message.CreateMessage(version, shielded.CreateMessageFault(), action ?? shielded.Action);
            }
        }
    }
}
