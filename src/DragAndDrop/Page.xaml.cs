using System;
using System.Collections.Generic;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;
using Telerik.Windows.Controls.DragDrop;
using System.Collections.ObjectModel;

namespace DragAndDrop
{
    public partial class MainPage : UserControl
    {
        private ObservableCollection<Picture> data;
        private ObservableCollection<Picture> otherdata;

        // When an item can be dropped on the ListBox, this is the brush that will be
        // used to paint the ListBox.
        Brush listBoxDragPossible = new SolidColorBrush(Colors.Orange);

        /// <summary>
        /// Handlers are registered on the page rather than on each list, so one set serves both
        /// lists.
        /// </summary>
        public MainPage()
        {
            InitializeComponent();

            data = new ObservableCollection<Picture>();
            for (int i = 0; i < 5; i++)
            {
                // Titles are "0" to "4" here and "6" and "7" below, so no title appears in both
                // lists.
                data.Add(new Picture("Image/Folder.png", i.ToString()));
            }
            // An ObservableCollection updates the list as soon as the handlers add or remove
            // items, and the handlers read it back as IList<Picture>.
            lstbox.ItemsSource = data; 

            otherdata = new ObservableCollection<Picture>();
            for (int i = 6; i < 8; i++)
            {
                otherdata.Add(new Picture("Image/Folder.png", i.ToString()));
            }
            otherlstbox.ItemsSource = otherdata; 


            // DragDrop event handlers
            RadDragAndDropManager.AddDragQueryHandler(this, OnDragQuery);
            RadDragAndDropManager.AddDragInfoHandler(this, OnDragInfo);
            RadDragAndDropManager.AddDropQueryHandler(this, OnDropQuery);
            RadDragAndDropManager.AddDropInfoHandler(this, OnDropInfo);

            RadDragAndDropManager.AddDropQueryHandler(PaneGroup, this.RadPaneGroup_DropQuery);
        }

        private void RadPaneGroup_DropQuery(object sender, Telerik.Windows.Controls.DragDrop.DragDropQueryEventArgs e)
        {
        }

        // This event handler updates the properties of the drag packet
        // while the drag operation is progressing.
        private void OnDragInfo(object sender, DragDropEventArgs e)
        {
            // A drag starts on a ListBoxItem container, and the ListBox that owns it gives the
            // source collection; a drag from anything else has none.
            ListBoxItem draggedItem = e.Options.Source as ListBoxItem;
            ListBox draggedItemParent = 
              ItemsControl.ItemsControlFromItemContainer(draggedItem) as 
              ListBox;
            IList<Picture> pictures = draggedItemParent == null ? null : draggedItemParent.ItemsSource as IList<Picture>;
            Picture picture = e.Options.Payload as Picture;
            if (e.Options.Status == DragStatus.DropComplete)
            {
                // This removal on DropComplete, together with the add in OnDropInfo, moves the
                // picture. The Contains check skips a payload that is no longer in the source.
                if (picture != null && pictures != null && pictures.Contains(picture))
                {
                    pictures.Remove(picture);
                }
            }
        }

        // This event handler is called before each drag operation starts.
        private void OnDragQuery(object sender, DragDropQueryEventArgs e)
        {
            ListBoxItem source = e.Options.Source as ListBoxItem;
            ListBox sourceItemsControl = ItemsControl.ItemsControlFromItemContainer(source) as ListBox;
            if (e.Options.Status == DragStatus.DragQuery && sourceItemsControl != null)
            {
                // The payload is the list's selected item, and the drop handlers add and remove
                // this exact object.
                e.Options.Payload = sourceItemsControl.SelectedItem;
                // create a new content control and give it a picture as content so you can see what is being dragged while dragging the item,
                // how cool !!!
                ContentControl cc = new ContentControl();
                // The cue uses the page's ApplicationDragTemplate, which shows the same image and
                // title as a list item.
                cc.ContentTemplate = Resources["ApplicationDragTemplate"] as DataTemplate;
                cc.Content = sourceItemsControl.SelectedItem;
                e.Options.DragCue = cc;
                e.Options.ArrowCue = RadDragAndDropManager.GenerateArrowCue();
            }
            // Every drag is allowed to start, even when the source is not inside a ListBox.
            e.QueryResult = true;
        }


        // This event handler is called when a potential drop target
        // is determined during the drag operation to determine if the
        // target is a valid drop target.  You must interrogate the payload
        // data to determine whether the payload data type is compatible
        // with the target.
        private void OnDropQuery(object sender, DragDropQueryEventArgs e)
        {
            // When the destination is not an ItemsControl, QueryResult is left unchanged.
            ItemsControl destinationItemsControl = e.Options.Destination as ItemsControl;

            if (destinationItemsControl != null)
            {
                IList<Picture> pictures = destinationItemsControl.ItemsSource as IList<Picture>;
                Picture pictureToAdd = e.Options.Payload as Picture;
                //Do not allow to drop the item if it is already in the destination, or if the destination holds no pictures.
                e.QueryResult = pictureToAdd != null && pictures != null && !pictures.Contains(pictureToAdd);
            }
        }

        // This event handler is called before the drop operation is completed.
        // You must actually execute the operation that the drag and drop represents
        // at this time.
        private void OnDropInfo(object sender, DragDropEventArgs e)
        {
            ItemsControl destinationItemsControl = e.Options.Destination as ItemsControl;
            if (destinationItemsControl == null)
            {
                return;
            }
            IList<Picture> pictures = destinationItemsControl.ItemsSource as IList<Picture>;
            Picture picture = e.Options.Payload as Picture;
            //change the color of the destination 
            if (e.Options.Status == DragStatus.DropPossible)
            {
                // DropPossible reuses the shared orange brush, while the other states create a new
                // brush each time.
                destinationItemsControl.Background = listBoxDragPossible;
            }
            else if (e.Options.Status == DragStatus.DropImpossible)
            {
                destinationItemsControl.Background = new SolidColorBrush(Colors.Red);
            }
            else
            {
                // Any other status, DropComplete included, paints the list gray, so a finished
                // drop leaves the target gray.
                destinationItemsControl.Background = new SolidColorBrush(Colors.Gray);
            }


            if (e.Options.Status == DragStatus.DropComplete)
            {
                // This check keeps each picture at most once in the destination list.
                if (!pictures.Contains(picture))
                {
                    pictures.Add(picture);
                }
            }
        }
    }
}
