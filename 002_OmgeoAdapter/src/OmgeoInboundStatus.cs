using System;
using System.Runtime.Serialization;

namespace OmgeoAdapter
{
    /// <summary>
    /// One line of a match-status file, as OmgeoFile.ReadInboundStatusMessages fills it. An
    /// unknown status leaves MatchAgreedStatus at zero, which is CancelAgreed.
    /// </summary>
    [Serializable]
    [DataContract]
    public class OmgeoInboundStatus
    {
        [DataMember]
        public int BatchNum { get; set; }

        [DataMember]
        public string MasterReference { get; set; }

        [DataMember]
        public string ClientAllocationReference { get; set; }

        [DataMember]
        public string L2MatchingProfileName { get; set; }

        [DataMember]
        public TradeDetailStatusIndicator MatchAgreedStatus { get; set; }
    }
}
