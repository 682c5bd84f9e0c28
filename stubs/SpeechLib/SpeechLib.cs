// Stand-in for the Speech API interop library (SpeechLib), for this program: speech recognition is
// an engine this machine does not have. The shared context gives a dictation grammar that can be
// loaded, switched on and off, and hears nothing: no recognition is ever raised.
namespace SpeechLib
{
    public enum SpeechRuleState { SGDSInactive = 0, SGDSActive = 1 }

    public enum SpeechRecognitionType { }

    public interface ISpeechPhraseInfo
    {
        string GetText(int StartElement = 0, int Elements = -1, bool UseReplacements = true);
    }

    public interface ISpeechRecoResult
    {
        ISpeechPhraseInfo PhraseInfo { get; }
    }

    public interface ISpeechRecoGrammar
    {
        void DictationLoad(string TopicName = "");
        void DictationSetState(SpeechRuleState State);
    }

    public interface SpSharedRecoContext
    {
        ISpeechRecoGrammar CreateGrammar(object GrammarId);
    }

    /// <summary>The shared recognition context; its grammars hear nothing.</summary>
    public class SpSharedRecoContextClass : SpSharedRecoContext
    {
        public ISpeechRecoGrammar CreateGrammar(object GrammarId) => new DictationGrammar();

        private sealed class DictationGrammar : ISpeechRecoGrammar
        {
            public void DictationLoad(string TopicName = "") { }
            public void DictationSetState(SpeechRuleState State) { }
        }
    }
}
