using System.Windows.Forms;
using UsbUNIV_IOM;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class Form1Tests
{
	[Fact]
	public void StartOpensClosed()
	{
		using (var form = new Form1())
		{
			form.Show();
			Assert.True(form.cmdOpen.Enabled);
			Assert.False(form.cmdClose.Enabled);
		}
	}
}
