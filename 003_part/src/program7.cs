/// <summary>
/// Fills an array with its own indices and prints them, then prints a string, element 6, and
/// results of boolean toggles, a modulo and a string comparison, each on its own line.
/// </summary>
class program7
{
static int i; 
static int [] sbrubbles
= new int[10];  //integer array without multidimentions
static string str2; //string
static int j; //integer

static bool b;
static string s;
static string str1;
    public static void Main()
    {
    	int l= 0;
        for (; l <= 9;l++ )
        {
            sbrubbles[l]= l; //array assignment
System.Console.Write(sbrubbles[l]);	
        }

        // Each element holds its own index, so l becomes 6.
        l = sbrubbles[6];

        s = "fh";
        System.Console.Write(s);	
	System.Console.Write('\n');
	System.Console.Write(l);
	System.Console.Write('\n');

	
b = false;
	// Negation makes b true, so "true" is printed; the if/else below flips it back to false.
	b = !b;

        if (b)
        {
		System.Console.Write("true");
        }
        else
        {
        	System.Console.Write("false");
	}

	System.Console.Write('\n');
if(b == false)
	b = true;
        else
        b = false;
        if (b)
        {
		System.Console.Write("true");
        }
        else
        {
        	System.Console.Write("false");
	}

	System.Console.Write('\n');
	j = 10;

              b= l != j;
                // With l at 6, this gives 10 % 6 = 4.
                j = j % l; // modulo

        if (b)
        {
        	System.Console.Write("true");
        }

else
        {
        	System.Console.Write("false");
	}
System.Console.Write('\n');

        System.Console.Write(j);
  System.Console.Write('\n');
str1= "abcd";
str2 = "dcba";
 // "abcd" sorts before "dcba", so a negative number is printed.
 System.Console.Write(str1.CompareTo(str2));

System.Console.Write('\n');
    }
}
