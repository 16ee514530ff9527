// Stand-in for the GZip message encoder sample (Microsoft.ServiceModel.Samples.GZipMessageEncodingBindingElement):
// a message encoding binding element that wraps an inner one (binary here) and gzips every message it writes,
// through System.IO.Compression. Both ends of a binding need it.
using System;
using System.IO;
using System.IO.Compression;
using System.ServiceModel.Channels;
using System.Xml;

namespace Microsoft.ServiceModel.Samples
{
    /// <summary>
    /// Unlike the sample, there is no parameterless constructor that defaults to a text inner
    /// encoding. There is also no policy export, so exported metadata does not mark the GZip
    /// encoding.
    /// </summary>
    public sealed class GZipMessageEncodingBindingElement : MessageEncodingBindingElement
    {
        private readonly MessageEncodingBindingElement _inner;

        public GZipMessageEncodingBindingElement(MessageEncodingBindingElement innerEncoding)
        {
            // A null inner encoding throws here, whereas the sample stores whatever it is given.
            _inner = innerEncoding ?? throw new ArgumentNullException(nameof(innerEncoding));
        }

        public override MessageVersion MessageVersion
        {
            get { return _inner.MessageVersion; }
            set { _inner.MessageVersion = value; }
        }

        public override MessageEncoderFactory CreateMessageEncoderFactory()
        {
            return new GZipEncoderFactory(_inner.CreateMessageEncoderFactory());
        }

        public override BindingElement Clone()
        {
            return new GZipMessageEncodingBindingElement((MessageEncodingBindingElement)_inner.Clone());
        }

        public override T GetProperty<T>(BindingContext context)
        {
            if (typeof(T) == typeof(XmlDictionaryReaderQuotas)) return _inner.GetProperty<T>(context);
            return base.GetProperty<T>(context);
        }

        public override IChannelFactory<TChannel> BuildChannelFactory<TChannel>(BindingContext context)
        {
            context.BindingParameters.Add(this);
            return context.BuildInnerChannelFactory<TChannel>();
        }

        public override IChannelListener<TChannel> BuildChannelListener<TChannel>(BindingContext context)
        {
            context.BindingParameters.Add(this);
            return context.BuildInnerChannelListener<TChannel>();
        }

        public override bool CanBuildChannelListener<TChannel>(BindingContext context)
        {
            context.BindingParameters.Add(this);
            return context.CanBuildInnerChannelListener<TChannel>();
        }

        private sealed class GZipEncoderFactory : MessageEncoderFactory
        {
            private readonly MessageEncoder _encoder;
            public GZipEncoderFactory(MessageEncoderFactory inner) { _encoder = new GZipEncoder(inner.Encoder); }
            public override MessageEncoder Encoder { get { return _encoder; } }
            public override MessageVersion MessageVersion { get { return _encoder.MessageVersion; } }
        }

        private sealed class GZipEncoder : MessageEncoder
        {
            private const string GZipContentType = "application/x-gzip";
            private readonly MessageEncoder _inner;

            public GZipEncoder(MessageEncoder inner) { _inner = inner; }

            public override string ContentType { get { return GZipContentType; } }
            public override string MediaType { get { return GZipContentType; } }
            public override MessageVersion MessageVersion { get { return _inner.MessageVersion; } }

            public override bool IsContentTypeSupported(string contentType)
            {
                return contentType != null && contentType.StartsWith(GZipContentType, StringComparison.OrdinalIgnoreCase);
            }

            public override Message ReadMessage(ArraySegment<byte> buffer, BufferManager bufferManager, string contentType)
            {
                byte[] plain;
                using (var gzip = new GZipStream(new MemoryStream(buffer.Array, buffer.Offset, buffer.Count), CompressionMode.Decompress))
                using (var output = new MemoryStream())
                {
                    gzip.CopyTo(output);
                    plain = output.ToArray();
                }
                bufferManager.ReturnBuffer(buffer.Array);
                byte[] pooled = bufferManager.TakeBuffer(plain.Length);
                Buffer.BlockCopy(plain, 0, pooled, 0, plain.Length);
                // Neither ReadMessage here sets Properties.Encoder on the message it returns,
                // which the sample sets to the gzip encoder.
                return _inner.ReadMessage(new ArraySegment<byte>(pooled, 0, plain.Length), bufferManager, _inner.ContentType);
            }

            public override Message ReadMessage(Stream stream, int maxSizeOfHeaders, string contentType)
            {
                return _inner.ReadMessage(new GZipStream(stream, CompressionMode.Decompress), maxSizeOfHeaders, _inner.ContentType);
            }

            public override ArraySegment<byte> WriteMessage(Message message, int maxMessageSize, BufferManager bufferManager, int messageOffset)
            {
                ArraySegment<byte> plain = _inner.WriteMessage(message, maxMessageSize, bufferManager, 0);
                byte[] packed;
                using (var output = new MemoryStream())
                {
                    using (var gzip = new GZipStream(output, CompressionMode.Compress, true))
                        gzip.Write(plain.Array, plain.Offset, plain.Count);
                    packed = output.ToArray();
                }
                bufferManager.ReturnBuffer(plain.Array);
                byte[] result = bufferManager.TakeBuffer(messageOffset + packed.Length);
                Buffer.BlockCopy(packed, 0, result, messageOffset, packed.Length);
                return new ArraySegment<byte>(result, messageOffset, packed.Length);
            }

            public override void WriteMessage(Message message, Stream stream)
            {
                using (var gzip = new GZipStream(stream, CompressionMode.Compress, true))
                    _inner.WriteMessage(message, gzip);
                stream.Flush();
            }
        }
    }
}
