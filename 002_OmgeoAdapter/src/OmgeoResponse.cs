using System;
using System.Runtime.Serialization;

namespace OmgeoAdapter
{
    /// <summary>
    /// One line of a response file, as OmgeoFile.ReadResponseFiles fills it. Fields left out of the
    /// line keep their defaults, so a missing type column reads as Valid.
    /// </summary>
    [Serializable]
    [DataContract]
    public class OmgeoResponse
    {
        [DataMember]
        public ValidInvalidResponse TypeIndicator { get; set; }

        [DataMember]
        public string FileNumber { get; set; }

        [DataMember]
        public string MasterReference { get; set; }

        [DataMember]
        public string ClientAllocationReference { get; set; }

        [DataMember]
        public string VersionNumber { get; set; }

        [DataMember]
        public DateTime DateTimeOfSentMessage { get; set; }

        [DataMember]
        public string ErrorId { get; set; }

        [DataMember]
        public string ErrorKey { get; set; }

        [DataMember]
        public string ErrorText { get; set; }

        [DataMember]
        public string ErrorParameterType { get; set; }

        [DataMember]
        public string ErrorParameterValue { get; set; }
    }
}
