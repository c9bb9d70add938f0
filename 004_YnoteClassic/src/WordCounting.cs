using System.Text.RegularExpressions;

static class WordCounting {
	public static int CountWords1(string s) {
		// Each run of non-whitespace is one word, so "a, b" gives 2.
		MatchCollection matches = Regex.Matches(s, @"[\S]+");
		return matches.Count;
	}

	public static int CountWords2(string s) {
		int wordCount = 0;

		// A word starts where a letter, digit or punctuation mark follows whitespace.
		for (int index = 1; index < s.Length; index++) {
			if (char.IsWhiteSpace(s[index - 1])) {
				if (char.IsLetterOrDigit(s[index]) || char.IsPunctuation(s[index]))
					wordCount++;
			}
		}

		// Count the first word, when the text begins with one.
		if (s.Length > 0 && (char.IsLetterOrDigit(s[0]) || char.IsPunctuation(s[0])))
			wordCount++;

		return wordCount;
	}
}
