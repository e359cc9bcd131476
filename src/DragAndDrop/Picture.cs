/*
 * Holds an image path and a title for one list entry; these objects are the payloads dragged
 * between the two list boxes' collections.
 */
namespace DragAndDrop
{
    // This sample class represents a picture, which has an image url and a title.
    public class Picture
    {
        private string titleFieldValue;
        private string urlFieldValue;

        public string Url
        {
            get
            {
                return urlFieldValue;
            }
            set
            {
                urlFieldValue = value;
            }
        }

        public string Title
        {
            get
            {
                return titleFieldValue;
            }
            set
            {
                titleFieldValue = value;
            }
        }

        /// <summary>
        /// Equality isn't overridden, so two pictures with equal url and title stay distinct and
        /// list Contains checks match only the same instance.
        /// </summary>
        public Picture(string url, string title)
        {
            this.Url = url;
            this.Title = title;
        }
    }
}
