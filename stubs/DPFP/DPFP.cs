// Stand-in for the DigitalPersona fingerprint SDK (DPFP), which no registry serves; its reader
// can't be had here. Only the members the point of sale's HAL calls, written from that caller.
// A sample is the raw bytes a reader gives; its features are those bytes' SHA-256; enrolment
// takes four equal feature sets to make a template; verification says whether a feature set is
// the template's. The reader is a plain one: Capture.Put hands a finger's sample to the handler.
using System;
using System.Drawing;
using System.Linq;
using System.Security.Cryptography;

namespace DPFP
{
    public class Sample
    {
        public Sample(byte[] data) { Data = (byte[])data.Clone(); }
        public byte[] Data { get; }
    }

    public class FeatureSet
    {
        internal byte[] Features = new byte[0];
    }

    public class Template
    {
        internal byte[] Features = new byte[0];

        /// <summary>Writes the template into the buffer given (which must hold it).</summary>
        public void Serialize(byte[] buffer)
        {
            Buffer.BlockCopy(BitConverter.GetBytes(Features.Length), 0, buffer, 0, 4);
            Buffer.BlockCopy(Features, 0, buffer, 4, Features.Length);
        }

        public void DeSerialize(byte[] data)
        {
            int n = BitConverter.ToInt32(data, 0);
            if (n < 0 || n > data.Length - 4) throw new ArgumentException("Not a template");
            Features = data.Skip(4).Take(n).ToArray();
        }
    }
}

namespace DPFP.Capture
{
    public enum CaptureFeedback { None = 0, Good = 1, TooLight = 2, TooDark = 3, TooNoisy = 4 }

    public interface EventHandler
    {
        void OnComplete(object Capture, string ReaderSerialNumber, Sample Sample);
        void OnFingerGone(object Capture, string ReaderSerialNumber);
        void OnFingerTouch(object Capture, string ReaderSerialNumber);
        void OnReaderConnect(object Capture, string ReaderSerialNumber);
        void OnReaderDisconnect(object Capture, string ReaderSerialNumber);
        void OnSampleQuality(object Capture, string ReaderSerialNumber, CaptureFeedback CaptureFeedback);
    }

    public class Capture
    {
        public EventHandler EventHandler { get; set; }
        public bool Capturing { get; private set; }
        public void StartCapture() { Capturing = true; }
        public void StopCapture() { Capturing = false; }

        /// <summary>A finger is put on the reader: while capturing, the handler gets its sample.</summary>
        public void Put(Sample sample, string readerSerialNumber = "1")
        {
            var h = EventHandler;
            if (!Capturing || h == null) return;
            h.OnFingerTouch(this, readerSerialNumber);
            h.OnComplete(this, readerSerialNumber, sample);
            h.OnFingerGone(this, readerSerialNumber);
        }
    }

    public class SampleConversion
    {
        /// <summary>Draws the sample's bytes as a grey square image.</summary>
        public void ConvertToPicture(Sample sample, ref Bitmap picture)
        {
            int side = Math.Max(1, (int)Math.Sqrt(sample.Data.Length));
            picture = new Bitmap(side, side);
            for (int i = 0; i < side * side && i < sample.Data.Length; i++)
            {
                int v = sample.Data[i];
                picture.SetPixel(i % side, i / side, Color.FromArgb(v, v, v));
            }
        }
    }
}

namespace DPFP.Processing
{
    public enum DataPurpose { Unknown = 0, Verification = 1, Enrollment = 2 }

    public class FeatureExtraction
    {
        public void CreateFeatureSet(Sample sample, DataPurpose purpose, ref DPFP.Capture.CaptureFeedback feedback, FeatureSet featureSet)
        {
            if (sample == null || sample.Data.Length == 0) { feedback = DPFP.Capture.CaptureFeedback.TooLight; return; }
            using (var sha = SHA256.Create()) featureSet.Features = sha.ComputeHash(sample.Data);
            feedback = DPFP.Capture.CaptureFeedback.Good;
        }
    }

    public class Enrollment
    {
        public enum Status { Unknown = 0, Insufficient = 1, Failed = 2, Ready = 3 }
        const int Needed = 4;
        byte[] first;
        int count;

        public int FeaturesNeeded => Needed - count;
        public Status TemplateStatus { get; private set; } = Status.Unknown;
        public Template Template { get; private set; }

        public void AddFeatures(FeatureSet features)
        {
            if (first == null) first = features.Features;
            if (!first.SequenceEqual(features.Features)) { TemplateStatus = Status.Failed; return; }
            count++;
            if (count < Needed) { TemplateStatus = Status.Insufficient; return; }
            Template = new Template { Features = first };
            TemplateStatus = Status.Ready;
        }

        public void Clear() { first = null; count = 0; Template = null; TemplateStatus = Status.Unknown; }
    }
}

namespace DPFP.Verification
{
    public class Verification
    {
        public class Result
        {
            public bool Verified { get; internal set; }
        }

        public void Verify(FeatureSet features, Template template, Result result)
        {
            result.Verified = features.Features.Length > 0 && features.Features.SequenceEqual(template.Features);
        }
    }
}
