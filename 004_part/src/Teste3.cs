/// <summary>
/// Main prints LaSallete(21, 2): Mauro(21) gives 22, plus 2 makes 24; then it compares two strings.
/// </summary>
public class Teste3{
	private static string r, s;
	
	public static int Mauro(int sux){
		return(sux + 1);
	}
	
	public static int LaSallete(int hard, int sbrubbles){
		// Overwrites the argument, so the caller's value is ignored and 2 is always added.
		sbrubbles = 2;
		return Mauro(hard) + sbrubbles;
	}
	
	public static void Main(){
		int a = 9;
		int b = 10 % a;
		bool c = !(b==a);
		System.Console.Write(LaSallete(21,2));
		r = "fulano";
		s = "sbrubbles";
		b = r.CompareTo(s);
	}
}
