/*
 * Supplies two fixed strings, returned as a new array on every read, so caller edits never carry
 * over.
 */
namespace DevExpress.UserSkins {
	public class AimSkin {
		public AimSkin() {
		}
		public string[] SkinInfo1 {
			get { 
				return new string[] {
   @"AimSkin",
   @"aimskin."
				};
			}
		}
	}
}
